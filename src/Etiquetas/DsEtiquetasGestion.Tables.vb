Option Strict Off
Option Explicit On

'Members of the typed DataSet DsEtiquetasGestion that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsEtiquetasGestion
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle on the table held in MyBase.Tables under the name
    ''' "EtiquetasTrazabilidadAlbaranesVenta". InitClass sets it when a new dataset is built, and
    ''' InitVars re-reads it by name after cloning. It must always be the same instance that the
    ''' Tables collection holds, or the typed property and the collection would give different
    ''' tables.
    ''' </summary>
    Private tableEtiquetasTrazabilidadAlbaranesVenta As EtiquetasTrazabilidadAlbaranesVentaDataTable
    ''' <summary>
    ''' Same role for the table named "EtiquetasGeneralAlbaranesVenta". Both fields are private, so
    ''' other code reaches the two tables only through the read-only properties below, or by name
    ''' through Tables.
    ''' </summary>
    Private tableEtiquetasGeneralAlbaranesVenta As EtiquetasGeneralAlbaranesVentaDataTable

    ''' <summary>
    ''' Builds an empty dataset holding both typed tables. InitClass runs between BeginInit and
    ''' EndInit, so adding the tables and setting the dataset options fall inside one
    ''' ISupportInitialize bracket. The bracket closes only after both tables are registered.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the traceability table that InitClass or the last InitVars stored. It is Nothing
    ''' only if InitVars found no table by that name. Browsable(false) hides it from property grids.
    ''' DesignerSerializationVisibility.Content tells design-time serialization to write the table's
    ''' contents rather than a new reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EtiquetasTrazabilidadAlbaranesVenta() As EtiquetasTrazabilidadAlbaranesVentaDataTable
        Get
            Return Me.tableEtiquetasTrazabilidadAlbaranesVenta
        End Get
    End Property

    ''' <summary>
    ''' Returns the general table kept in step with Tables by InitClass and InitVars, under the same
    ''' attribute rules as the traceability property. Callers get the same instance on each call
    ''' until a Clone-style re-bind changes the field.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EtiquetasGeneralAlbaranesVenta() As EtiquetasGeneralAlbaranesVentaDataTable
        Get
            Return Me.tableEtiquetasGeneralAlbaranesVenta
        End Get
    End Property

    ''' <summary>
    ''' The base Clone gives a dataset of this same class with a copy of the structure but no rows.
    ''' InitVars then re-points the copy's typed fields and their column fields at the tables the
    ''' copy really holds, so the copy's typed properties do not lead back into this dataset.
    ''' SchemaSerializationMode is set explicitly so the copy serializes with the same setting as
    ''' the original.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsEtiquetasGestion = CType(MyBase.Clone,DsEtiquetasGestion)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Used by Clone. It always passes True, so each table that is found also refreshes its cached
    ''' column fields and not just the table reference.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-binds the typed table fields by table name. With initTable True, each table found also
    ''' runs its own InitVars to re-read its columns. With False, only the two table fields change.
    ''' An unknown name makes the Tables indexer return Nothing. A table stored under that name but
    ''' not of the typed class makes CType throw InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEtiquetasTrazabilidadAlbaranesVenta = CType(MyBase.Tables("EtiquetasTrazabilidadAlbaranesVenta"),EtiquetasTrazabilidadAlbaranesVentaDataTable)
        If (initTable = true) Then
            ' The null check comes after the assignment. A dataset without this table therefore
            ' gets its field cleared to Nothing instead of keeping an old reference, and the
            ' column refresh is simply skipped.
            If (Not (Me.tableEtiquetasTrazabilidadAlbaranesVenta) Is Nothing) Then
                Me.tableEtiquetasTrazabilidadAlbaranesVenta.InitVars
            End If
        End If
        ' Same lookup for the general table. The two blocks are independent, so one table can be
        ' absent (field Nothing) while the other is still found and refreshed.
        Me.tableEtiquetasGeneralAlbaranesVenta = CType(MyBase.Tables("EtiquetasGeneralAlbaranesVenta"),EtiquetasGeneralAlbaranesVentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEtiquetasGeneralAlbaranesVenta) Is Nothing) Then
                Me.tableEtiquetasGeneralAlbaranesVenta.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset's name, prefix, XML namespace and serialization options, then creates and
    ''' registers the two tables. Each field is assigned just before Tables.Add, so the typed
    ''' property and the collection refer to the same instance from the start.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsEtiquetasGestion"
        Me.Prefix = ""
        ' This is the XML namespace the dataset uses when it is written to or read from XML. The
        ' Friend table constructors compare a source table's namespace with its dataset's
        ' namespace and copy it only when the two differ.
        Me.Namespace = "http://tempuri.org/DsEtiquetasGestion.xsd"
        ' With EnforceConstraints True, every constraint on the tables is checked as each change
        ' is made, and a violation throws ConstraintException. If it is switched off for loading,
        ' setting it back to True checks all rows at once and throws if any row fails.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization of the dataset carry the full schema with the data.
        ' Clone copies this value onto its copy.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's own constructor names the table "EtiquetasTrazabilidadAlbaranesVenta".
        ' InitVars later looks the table up by exactly that string.
        Me.tableEtiquetasTrazabilidadAlbaranesVenta = New EtiquetasTrazabilidadAlbaranesVentaDataTable()
        MyBase.Tables.Add(Me.tableEtiquetasTrazabilidadAlbaranesVenta)
        Me.tableEtiquetasGeneralAlbaranesVenta = New EtiquetasGeneralAlbaranesVentaDataTable()
        MyBase.Tables.Add(Me.tableEtiquetasGeneralAlbaranesVenta)
    End Sub

    ''' <summary>
    ''' Handler signature for the four typed row events of the traceability table. The argument
    ''' carries the row already typed as EtiquetasTrazabilidadAlbaranesVentaRow, so handlers read
    ''' its properties without a cast.
    ''' </summary>
    Public Delegate Sub EtiquetasTrazabilidadAlbaranesVentaRowChangeEventHandler(ByVal sender As Object, ByVal e As EtiquetasTrazabilidadAlbaranesVentaRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the four typed row events of the general table. It has the same shape
    ''' as the traceability delegate but carries EtiquetasGeneralAlbaranesVentaRow.
    ''' </summary>
    Public Delegate Sub EtiquetasGeneralAlbaranesVentaRowChangeEventHandler(ByVal sender As Object, ByVal e As EtiquetasGeneralAlbaranesVentaRowChangeEvent)

    Partial Public Class EtiquetasTrazabilidadAlbaranesVentaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetasTrazabilidadAlbaranesVentaRow)
        ''' <summary>
        ''' Typed table for traceability label rows, built on TypedTableBase(Of
        ''' EtiquetasTrazabilidadAlbaranesVentaRow), so For Each over it yields typed rows. Each
        ''' private DataColumn field caches one of its 65 columns. InitVars fills each field by
        ''' column name, and the matching row class reads and writes its values through them.
        ''' </summary>
        Private columnNumEti As Global.System.Data.DataColumn
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Albaran As Global.System.Data.DataColumn
        Private columnPosicionVisual As Global.System.Data.DataColumn
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        Private columnFecha_Albaran As Global.System.Data.DataColumn
        Private columnNotas_Albaran1 As Global.System.Data.DataColumn
        Private columnNotas_Albaran2 As Global.System.Data.DataColumn
        Private columnNotas_Albaran3 As Global.System.Data.DataColumn
        Private columnNotas_Albaran4 As Global.System.Data.DataColumn
        Private columnNotas_Albaran5 As Global.System.Data.DataColumn
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        Private columnNombre_Delegacion As Global.System.Data.DataColumn
        Private columnDireccion1_Cliente As Global.System.Data.DataColumn
        Private columnDireccion2_Cliente As Global.System.Data.DataColumn
        Private columnDireccion1_Delegacion As Global.System.Data.DataColumn
        Private columnDireccion2_Delegacion As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnFecha_sistema As Global.System.Data.DataColumn
        Private columnCodPLU As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnFecha_Caducidad As Global.System.Data.DataColumn
        Private columnCaducidad As Global.System.Data.DataColumn
        Private columnFecha_Consumo_Pref As Global.System.Data.DataColumn
        Private columnConsumo_Pref As Global.System.Data.DataColumn
        Private columnFecha_Envasado As Global.System.Data.DataColumn
        Private columnFecha_Produccion As Global.System.Data.DataColumn
        Private columnLugar_despiece As Global.System.Data.DataColumn
        Private columnRespuesta1 As Global.System.Data.DataColumn
        Private columnRespuesta2 As Global.System.Data.DataColumn
        Private columnRespuesta3 As Global.System.Data.DataColumn
        Private columnRespuesta4 As Global.System.Data.DataColumn
        Private columnRespuesta5 As Global.System.Data.DataColumn
        Private columnRespuesta6 As Global.System.Data.DataColumn
        Private columnRespuesta7 As Global.System.Data.DataColumn
        Private columnRespuesta8 As Global.System.Data.DataColumn
        Private columnRespuesta9 As Global.System.Data.DataColumn
        Private columnRespuesta10 As Global.System.Data.DataColumn
        Private columnRespuesta_Extensa As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta1 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta2 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta3 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta4 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta5 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta6 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta7 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta8 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta9 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta10 As Global.System.Data.DataColumn
        Private columnDescripcion_Pregunta_Extensa As Global.System.Data.DataColumn
        Private columnCadenaEti As Global.System.Data.DataColumn
        Private columnCadenaEti2 As Global.System.Data.DataColumn
        Private columnCadenaEti3 As Global.System.Data.DataColumn
        Private columnCadenaEti4 As Global.System.Data.DataColumn
        Private columnCadenaEti5 As Global.System.Data.DataColumn
        Private columnCadenaEti6 As Global.System.Data.DataColumn
        Private columnTipoEnvase As Global.System.Data.DataColumn
        Private columnPropUdSup As Global.System.Data.DataColumn
        Private columnPrecioUdSup As Global.System.Data.DataColumn
        Private columnDescAmpliada_Etiquetas As Global.System.Data.DataColumn
        Private columnCliente_NIF As Global.System.Data.DataColumn
        Private columnCliente_NombreComercial As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets TableName before InitClass, so the name is already in place while the table is
        ''' initialized. The dataset's InitVars finds the table by exactly this string, so renaming
        ''' it here alone would leave the dataset's typed field Nothing after a Clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "EtiquetasTrazabilidadAlbaranesVenta"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies per-table settings from another table. The source table must belong to a dataset,
        ''' because table.DataSet is dereferenced at once and a detached table would throw
        ''' NullReferenceException. This constructor calls neither InitClass nor InitVars, so the
        ''' column properties stay Nothing until InitVars runs on the new instance.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value. A setting the source merely inherited is left for this table to
            ' inherit from its own dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their names through ToString. For a source at "es-ES" in an
            ' "en-US" dataset, the names differ and the locale is copied. When both are "en-US",
            ' nothing is set.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The column accessors return the cached fields. A field is Nothing until InitVars has run
        ''' on this instance, and stays Nothing if InitVars found no column by that name. The typed
        ''' row properties pass these values straight to the row indexer, so a Nothing here makes
        ''' those reads and writes fail.
        ''' </summary>
        Public ReadOnly Property NumEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumEti
            End Get
        End Property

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

        Public ReadOnly Property PosicionVisualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicionVisual
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Fecha_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Albaran
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran1
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran2
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran3
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran4
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran5
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Delegacion
            End Get
        End Property

        Public ReadOnly Property Direccion1_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Cliente
            End Get
        End Property

        Public ReadOnly Property Direccion2_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Cliente
            End Get
        End Property

        Public ReadOnly Property Direccion1_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Delegacion
            End Get
        End Property

        Public ReadOnly Property Direccion2_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Delegacion
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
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

        Public ReadOnly Property Fecha_sistemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_sistema
            End Get
        End Property

        Public ReadOnly Property CodPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPLU
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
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

        Public ReadOnly Property Lugar_despieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugar_despiece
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

        Public ReadOnly Property Respuesta6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta6
            End Get
        End Property

        Public ReadOnly Property Respuesta7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta7
            End Get
        End Property

        Public ReadOnly Property Respuesta8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta8
            End Get
        End Property

        Public ReadOnly Property Respuesta9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta9
            End Get
        End Property

        Public ReadOnly Property Respuesta10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta10
            End Get
        End Property

        Public ReadOnly Property Respuesta_ExtensaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta_Extensa
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta1
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta4
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta5
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta6
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta7
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta8
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta9
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta10
            End Get
        End Property

        Public ReadOnly Property Descripcion_Pregunta_ExtensaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Pregunta_Extensa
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

        Public ReadOnly Property DescAmpliada_EtiquetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescAmpliada_Etiquetas
            End Get
        End Property

        Public ReadOnly Property Cliente_NIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_NIF
            End Get
        End Property

        Public ReadOnly Property Cliente_NombreComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_NombreComercial
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges drops them, and leaves out
        ''' detached rows not yet added. For example, add three rows and Delete one: Count stays 3.
        ''' After AcceptChanges it is 2.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Takes a zero-based position in Rows, from 0 to Count - 1. Any other index throws
        ''' IndexOutOfRangeException. The cast cannot fail because NewRowFromBuilder is where this
        ''' table makes its rows. A row marked Deleted can still be returned here, and reading its
        ''' current values then throws DeletedRowInaccessibleException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As EtiquetasTrazabilidadAlbaranesVentaRow
            Get
                Return CType(Me.Rows(index),EtiquetasTrazabilidadAlbaranesVentaRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanging after the table's generic RowChanging handlers and before the
        ''' change takes effect. For an add, Action is Add.
        ''' </summary>
        Public Event EtiquetasTrazabilidadAlbaranesVentaRowChanging As EtiquetasTrazabilidadAlbaranesVentaRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowChanged once the change is in the row, after the generic RowChanged
        ''' handlers. Handlers see the new values.
        ''' </summary>
        Public Event EtiquetasTrazabilidadAlbaranesVentaRowChanged As EtiquetasTrazabilidadAlbaranesVentaRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleting before Delete marks the row. The row's values can still be read
        ''' during this event.
        ''' </summary>
        Public Event EtiquetasTrazabilidadAlbaranesVentaRowDeleting As EtiquetasTrazabilidadAlbaranesVentaRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowDeleted after the row is marked Deleted. Reading its current values from
        ''' a handler throws DeletedRowInaccessibleException, while its original version can still
        ''' be read.
        ''' </summary>
        Public Event EtiquetasTrazabilidadAlbaranesVentaRowDeleted As EtiquetasTrazabilidadAlbaranesVentaRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewEtiquetasTrazabilidadAlbaranesVentaRow on this table. Rows.Add
        ''' throws ArgumentException if the row already belongs to this table or to another one.
        ''' With constraints enforced, a violation throws and leaves the row out. A successful add
        ''' puts the row in the Added state and fires the changing and changed events with Action
        ''' Add.
        ''' </summary>
        Public Overloads Sub AddEtiquetasTrazabilidadAlbaranesVentaRow(ByVal row As EtiquetasTrazabilidadAlbaranesVentaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call, and returns the attached row. The value-type
        ''' parameters (Integer, Decimal, Date) always carry a value. NumEti and Fecha_sistema
        ''' therefore cannot be left null through this overload; call SetNumEtiNull or
        ''' SetFecha_sistemaNull on the returned row, which fires the change events again.
        ''' </summary>
        Public Overloads Function AddEtiquetasTrazabilidadAlbaranesVentaRow( _
                    ByVal NumEti As Integer,  _
                    ByVal Serie As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal PosicionVisual As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal Notas_Albaran1 As String,  _
                    ByVal Notas_Albaran2 As String,  _
                    ByVal Notas_Albaran3 As String,  _
                    ByVal Notas_Albaran4 As String,  _
                    ByVal Notas_Albaran5 As String,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Nombre_Delegacion As String,  _
                    ByVal Direccion1_Cliente As String,  _
                    ByVal Direccion2_Cliente As String,  _
                    ByVal Direccion1_Delegacion As String,  _
                    ByVal Direccion2_Delegacion As String,  _
                    ByVal Linea As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Fecha_sistema As Date,  _
                    ByVal CodPLU As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Caducidad As String,  _
                    ByVal Fecha_Consumo_Pref As Date,  _
                    ByVal Consumo_Pref As String,  _
                    ByVal Fecha_Envasado As Date,  _
                    ByVal Fecha_Produccion As Date,  _
                    ByVal Lugar_despiece As String,  _
                    ByVal Respuesta1 As String,  _
                    ByVal Respuesta2 As String,  _
                    ByVal Respuesta3 As String,  _
                    ByVal Respuesta4 As String,  _
                    ByVal Respuesta5 As String,  _
                    ByVal Respuesta6 As String,  _
                    ByVal Respuesta7 As String,  _
                    ByVal Respuesta8 As String,  _
                    ByVal Respuesta9 As String,  _
                    ByVal Respuesta10 As String,  _
                    ByVal Respuesta_Extensa As String,  _
                    ByVal Descripcion_Pregunta1 As String,  _
                    ByVal Descripcion_Pregunta2 As String,  _
                    ByVal Descripcion_Pregunta3 As String,  _
                    ByVal Descripcion_Pregunta4 As String,  _
                    ByVal Descripcion_Pregunta5 As String,  _
                    ByVal Descripcion_Pregunta6 As String,  _
                    ByVal Descripcion_Pregunta7 As String,  _
                    ByVal Descripcion_Pregunta8 As String,  _
                    ByVal Descripcion_Pregunta9 As String,  _
                    ByVal Descripcion_Pregunta10 As String,  _
                    ByVal Descripcion_Pregunta_Extensa As String,  _
                    ByVal CadenaEti As String,  _
                    ByVal CadenaEti2 As String,  _
                    ByVal CadenaEti3 As String,  _
                    ByVal CadenaEti4 As String,  _
                    ByVal CadenaEti5 As String,  _
                    ByVal CadenaEti6 As String,  _
                    ByVal TipoEnvase As String,  _
                    ByVal PropUdSup As Decimal,  _
                    ByVal PrecioUdSup As Decimal,  _
                    ByVal DescAmpliada_Etiquetas As String,  _
                    ByVal Cliente_NIF As String,  _
                    ByVal Cliente_NombreComercial As String) As EtiquetasTrazabilidadAlbaranesVentaRow
            Dim rowEtiquetasTrazabilidadAlbaranesVentaRow As EtiquetasTrazabilidadAlbaranesVentaRow = CType(Me.NewRow,EtiquetasTrazabilidadAlbaranesVentaRow)
            ' Values are placed by position, 65 in all. NumEti is index 0, Serie index 1,
            ' Descripcion index 20, Fecha_sistema index 21, CodPLU index 22, and
            ' Cliente_NombreComercial index 64. The order must match the table's column order
            ' exactly, or each value lands in a neighbouring column. A wrong type then fails
            ' conversion, while a right type is stored silently in the wrong place.
            Dim columnValuesArray() As Object = New Object() {NumEti, Serie, Num_Albaran, PosicionVisual, Codigo_Cliente, Fecha_Albaran, Notas_Albaran1, Notas_Albaran2, Notas_Albaran3, Notas_Albaran4, Notas_Albaran5, Nombre_Cliente, Nombre_Delegacion, Direccion1_Cliente, Direccion2_Cliente, Direccion1_Delegacion, Direccion2_Delegacion, Linea, Fecha, Unidades, Descripcion, Fecha_sistema, CodPLU, Lote, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_despiece, Respuesta1, Respuesta2, Respuesta3, Respuesta4, Respuesta5, Respuesta6, Respuesta7, Respuesta8, Respuesta9, Respuesta10, Respuesta_Extensa, Descripcion_Pregunta1, Descripcion_Pregunta2, Descripcion_Pregunta3, Descripcion_Pregunta4, Descripcion_Pregunta5, Descripcion_Pregunta6, Descripcion_Pregunta7, Descripcion_Pregunta8, Descripcion_Pregunta9, Descripcion_Pregunta10, Descripcion_Pregunta_Extensa, CadenaEti, CadenaEti2, CadenaEti3, CadenaEti4, CadenaEti5, CadenaEti6, TipoEnvase, PropUdSup, PrecioUdSup, DescAmpliada_Etiquetas, Cliente_NIF, Cliente_NombreComercial}
            ' ItemArray assigns element i to Columns(i) and converts it to that column's type,
            ' throwing on a value that does not fit. An array longer than the column count throws
            ' ArgumentException. A String argument passed as Nothing is taken as no value supplied
            ' for that column.
            rowEtiquetasTrazabilidadAlbaranesVentaRow.ItemArray = columnValuesArray
            ' The row is detached until this line, so Count and Item do not see it. If Rows.Add
            ' throws, for example on a constraint, the row stays filled but outside the table, and
            ' the exception reaches the caller before Return.
            Me.Rows.Add(rowEtiquetasTrazabilidadAlbaranesVentaRow)
            Return rowEtiquetasTrazabilidadAlbaranesVentaRow
        End Function

        ''' <summary>
        ''' The base Clone makes a new instance through CreateInstance and copies the column
        ''' structure but no rows. InitVars then re-reads the copy's column fields from its own
        ''' Columns, so the copy's column properties and typed rows use the copy's columns, not this
        ''' table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EtiquetasTrazabilidadAlbaranesVentaDataTable = CType(MyBase.Clone,EtiquetasTrazabilidadAlbaranesVentaDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The framework calls this when it needs an empty table of this exact class, as in Clone.
        ''' Returning a plain DataTable would give clones without typed rows, and Clone's CType
        ''' would throw.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EtiquetasTrazabilidadAlbaranesVentaDataTable()
        End Function

        ''' <summary>
        ''' Re-reads all 65 column fields by name from Columns. A name that is not present makes the
        ''' collection indexer return Nothing, with no error at this point. The failure appears only
        ''' later, when a row property or column accessor uses that field. Each string here must
        ''' match the column name the table actually has.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNumEti = MyBase.Columns("NumEti")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnPosicionVisual = MyBase.Columns("PosicionVisual")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnFecha_Albaran = MyBase.Columns("Fecha_Albaran")
            Me.columnNotas_Albaran1 = MyBase.Columns("Notas_Albaran1")
            Me.columnNotas_Albaran2 = MyBase.Columns("Notas_Albaran2")
            Me.columnNotas_Albaran3 = MyBase.Columns("Notas_Albaran3")
            Me.columnNotas_Albaran4 = MyBase.Columns("Notas_Albaran4")
            Me.columnNotas_Albaran5 = MyBase.Columns("Notas_Albaran5")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnNombre_Delegacion = MyBase.Columns("Nombre_Delegacion")
            Me.columnDireccion1_Cliente = MyBase.Columns("Direccion1_Cliente")
            Me.columnDireccion2_Cliente = MyBase.Columns("Direccion2_Cliente")
            Me.columnDireccion1_Delegacion = MyBase.Columns("Direccion1_Delegacion")
            Me.columnDireccion2_Delegacion = MyBase.Columns("Direccion2_Delegacion")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFecha_sistema = MyBase.Columns("Fecha_sistema")
            Me.columnCodPLU = MyBase.Columns("CodPLU")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnFecha_Caducidad = MyBase.Columns("Fecha_Caducidad")
            Me.columnCaducidad = MyBase.Columns("Caducidad")
            Me.columnFecha_Consumo_Pref = MyBase.Columns("Fecha_Consumo_Pref")
            Me.columnConsumo_Pref = MyBase.Columns("Consumo_Pref")
            Me.columnFecha_Envasado = MyBase.Columns("Fecha_Envasado")
            Me.columnFecha_Produccion = MyBase.Columns("Fecha_Produccion")
            Me.columnLugar_despiece = MyBase.Columns("Lugar_despiece")
            Me.columnRespuesta1 = MyBase.Columns("Respuesta1")
            Me.columnRespuesta2 = MyBase.Columns("Respuesta2")
            Me.columnRespuesta3 = MyBase.Columns("Respuesta3")
            Me.columnRespuesta4 = MyBase.Columns("Respuesta4")
            Me.columnRespuesta5 = MyBase.Columns("Respuesta5")
            Me.columnRespuesta6 = MyBase.Columns("Respuesta6")
            Me.columnRespuesta7 = MyBase.Columns("Respuesta7")
            Me.columnRespuesta8 = MyBase.Columns("Respuesta8")
            Me.columnRespuesta9 = MyBase.Columns("Respuesta9")
            Me.columnRespuesta10 = MyBase.Columns("Respuesta10")
            Me.columnRespuesta_Extensa = MyBase.Columns("Respuesta_Extensa")
            Me.columnDescripcion_Pregunta1 = MyBase.Columns("Descripcion_Pregunta1")
            Me.columnDescripcion_Pregunta2 = MyBase.Columns("Descripcion_Pregunta2")
            Me.columnDescripcion_Pregunta3 = MyBase.Columns("Descripcion_Pregunta3")
            Me.columnDescripcion_Pregunta4 = MyBase.Columns("Descripcion_Pregunta4")
            Me.columnDescripcion_Pregunta5 = MyBase.Columns("Descripcion_Pregunta5")
            Me.columnDescripcion_Pregunta6 = MyBase.Columns("Descripcion_Pregunta6")
            Me.columnDescripcion_Pregunta7 = MyBase.Columns("Descripcion_Pregunta7")
            Me.columnDescripcion_Pregunta8 = MyBase.Columns("Descripcion_Pregunta8")
            Me.columnDescripcion_Pregunta9 = MyBase.Columns("Descripcion_Pregunta9")
            Me.columnDescripcion_Pregunta10 = MyBase.Columns("Descripcion_Pregunta10")
            Me.columnDescripcion_Pregunta_Extensa = MyBase.Columns("Descripcion_Pregunta_Extensa")
            Me.columnCadenaEti = MyBase.Columns("CadenaEti")
            Me.columnCadenaEti2 = MyBase.Columns("CadenaEti2")
            Me.columnCadenaEti3 = MyBase.Columns("CadenaEti3")
            Me.columnCadenaEti4 = MyBase.Columns("CadenaEti4")
            Me.columnCadenaEti5 = MyBase.Columns("CadenaEti5")
            Me.columnCadenaEti6 = MyBase.Columns("CadenaEti6")
            Me.columnTipoEnvase = MyBase.Columns("TipoEnvase")
            Me.columnPropUdSup = MyBase.Columns("PropUdSup")
            Me.columnPrecioUdSup = MyBase.Columns("PrecioUdSup")
            Me.columnDescAmpliada_Etiquetas = MyBase.Columns("DescAmpliada_Etiquetas")
            Me.columnCliente_NIF = MyBase.Columns("Cliente_NIF")
            Me.columnCliente_NombreComercial = MyBase.Columns("Cliente_NombreComercial")
        End Sub

        ''' <summary>
        ''' Returns a new detached row of the typed class, holding each column's default. It appears
        ''' in the table only after AddEtiquetasTrazabilidadAlbaranesVentaRow. Adding it to the
        ''' general table throws ArgumentException, because the row is bound to this table.
        ''' </summary>
        Public Function NewEtiquetasTrazabilidadAlbaranesVentaRow() As EtiquetasTrazabilidadAlbaranesVentaRow
            Return CType(Me.NewRow,EtiquetasTrazabilidadAlbaranesVentaRow)
        End Function

        ''' <summary>
        ''' The table makes its rows through this override, including those made by NewRow and by
        ''' loading. That is why the casts in Item, in the typed events and in the row constructor
        ''' always receive EtiquetasTrazabilidadAlbaranesVentaRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EtiquetasTrazabilidadAlbaranesVentaRow(builder)
        End Function

        ''' <summary>
        ''' Tells the framework which row class this table uses, for example when it builds arrays
        ''' of rows. It must name the same class NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EtiquetasTrazabilidadAlbaranesVentaRow)
        End Function

        ''' <summary>
        ''' The base is called first, so handlers of the generic RowChanged event run before the
        ''' typed event. Each typed event gets a new argument object holding the cast row and the
        ''' same DataRowAction.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EtiquetasTrazabilidadAlbaranesVentaRowChanged(Me, New EtiquetasTrazabilidadAlbaranesVentaRowChangeEvent(CType(e.Row,EtiquetasTrazabilidadAlbaranesVentaRow), e.Action))
        End Sub

        ''' <summary>
        ''' The base RowChanging handlers run first, then the typed event. An exception thrown by
        ''' either handler goes back to the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EtiquetasTrazabilidadAlbaranesVentaRowChanging(Me, New EtiquetasTrazabilidadAlbaranesVentaRowChangeEvent(CType(e.Row,EtiquetasTrazabilidadAlbaranesVentaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raises the typed deleted event after the base RowDeleted handlers. By then the row's
        ''' state is Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EtiquetasTrazabilidadAlbaranesVentaRowDeleted(Me, New EtiquetasTrazabilidadAlbaranesVentaRowChangeEvent(CType(e.Row,EtiquetasTrazabilidadAlbaranesVentaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raises the typed deleting event after the base RowDeleting handlers, while the row is
        ''' not yet marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EtiquetasTrazabilidadAlbaranesVentaRowDeleting(Me, New EtiquetasTrazabilidadAlbaranesVentaRowChangeEvent(CType(e.Row,EtiquetasTrazabilidadAlbaranesVentaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Unlike calling Delete on the row, Rows.Remove takes the row out of the collection at
        ''' once. No Deleted row is left for a data adapter update to send, and Count drops
        ''' immediately, for example from 3 to 2.
        ''' </summary>
        Public Sub RemoveEtiquetasTrazabilidadAlbaranesVentaRow(ByVal row As EtiquetasTrazabilidadAlbaranesVentaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class EtiquetasTrazabilidadAlbaranesVentaRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning typed table, cast once in the constructor. Every property below reaches its
        ''' column through this field's column accessors.
        ''' </summary>
        Private tableEtiquetasTrazabilidadAlbaranesVenta As EtiquetasTrazabilidadAlbaranesVentaDataTable

        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder. The builder has already tied the
        ''' row to its table, so Me.Table is set and the cast returns the owning
        ''' EtiquetasTrazabilidadAlbaranesVentaDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEtiquetasTrazabilidadAlbaranesVenta = CType(Me.Table,EtiquetasTrazabilidadAlbaranesVentaDataTable)
        End Sub

        ''' <summary>
        ''' NumEti and Fecha_sistema are the only properties of this row that turn an
        ''' InvalidCastException on read, such as from a DBNull value, into a StrongTypingException
        ''' naming the column and table. Only these two also have Is…Null and Set…Null helpers. Call
        ''' IsNumEtiNull before reading.
        ''' </summary>
        Public Property NumEti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.NumEtiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumEti' in table 'EtiquetasTrazabilidadAlbaranesVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.NumEtiColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This getter has no null guard. Visual Basic's CType from DBNull to String throws
        ''' InvalidCastException directly, so the column must hold a value before it is read. The
        ''' same holds for every other property of this row except NumEti and Fecha_sistema.
        ''' </summary>
        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.SerieColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Albaran, PosicionVisual and Codigo_Cliente are Decimal columns read through CType to
        ''' Decimal. A DBNull in any of them throws InvalidCastException on read, with no typed
        ''' wrapper.
        ''' </summary>
        Public Property Num_Albaran() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Num_AlbaranColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Property PosicionVisual() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.PosicionVisualColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.PosicionVisualColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Albaran is stored as a full Date, time of day included. Nothing here cuts it to
        ''' the date part, so two values on the same day can still compare unequal.
        ''' </summary>
        Public Property Fecha_Albaran() As Date
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_AlbaranColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Notas_Albaran1 to Notas_Albaran5 are five separate columns, each read and set on its
        ''' own. No code here joins or splits text across them.
        ''' </summary>
        Public Property Notas_Albaran1() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Notas_Albaran1Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Notas_Albaran1Column) = value
            End Set
        End Property

        Public Property Notas_Albaran2() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Notas_Albaran2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Notas_Albaran2Column) = value
            End Set
        End Property

        Public Property Notas_Albaran3() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Notas_Albaran3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Notas_Albaran3Column) = value
            End Set
        End Property

        Public Property Notas_Albaran4() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Notas_Albaran4Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Notas_Albaran4Column) = value
            End Set
        End Property

        Public Property Notas_Albaran5() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Notas_Albaran5Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Notas_Albaran5Column) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Nombre_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Delegacion() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Nombre_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Nombre_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The two address lines for the client and the two for the delegation are four independent
        ''' String columns. Setting one leaves the other three unchanged.
        ''' </summary>
        Public Property Direccion1_Cliente() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Direccion1_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Direccion1_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion2_Cliente() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Direccion2_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Direccion2_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion1_Delegacion() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Direccion1_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Direccion1_DelegacionColumn) = value
            End Set
        End Property

        Public Property Direccion2_Delegacion() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Direccion2_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Direccion2_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea and Unidades are Decimal and Fecha is Date. Each is read by a plain CType, so a
        ''' DBNull in any of them throws InvalidCastException.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.LineaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.FechaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' In this table, Descripcion comes between Unidades and Fecha_sistema in the Add
        ''' parameters (index 20). In the general table it sits near the end, so the two tables'
        ''' value arrays do not line up position by position.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same guard as NumEti: a failed cast becomes StrongTypingException. Test
        ''' IsFecha_sistemaNull first, or clear the value with SetFecha_sistemaNull.
        ''' </summary>
        Public Property Fecha_sistema() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_sistemaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so the
                    ' underlying cast failure stays visible to the caller.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_sistema' in table 'EtiquetasTrazabilidadAlbaranesVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_sistemaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodPLU is a Decimal column with no null guard on read.
        ''' </summary>
        Public Property CodPLU() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CodPLUColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CodPLUColumn) = value
            End Set
        End Property

        Public Property Lote() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.LoteColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Caducidad (Date) and Caducidad (String) are separate columns. Setting one does not
        ''' update the other, so code that shows both must set both.
        ''' </summary>
        Public Property Fecha_Caducidad() As Date
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_CaducidadColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_CaducidadColumn) = value
            End Set
        End Property

        Public Property Caducidad() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CaducidadColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CaducidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Consumo_Pref and Consumo_Pref form the same kind of Date and String pair as the
        ''' expiry pair, also kept in separate columns.
        ''' </summary>
        Public Property Fecha_Consumo_Pref() As Date
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_Consumo_PrefColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_Consumo_PrefColumn) = value
            End Set
        End Property

        Public Property Consumo_Pref() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Consumo_PrefColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Consumo_PrefColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Envasado and Fecha_Produccion are independent Date columns. The row applies no
        ''' ordering or range check between them or against other dates.
        ''' </summary>
        Public Property Fecha_Envasado() As Date
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_EnvasadoColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_EnvasadoColumn) = value
            End Set
        End Property

        Public Property Fecha_Produccion() As Date
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_ProduccionColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_ProduccionColumn) = value
            End Set
        End Property

        Public Property Lugar_despiece() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Lugar_despieceColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Lugar_despieceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Respuesta1 to Respuesta10 plus Respuesta_Extensa are eleven String columns. The
        ''' Descripcion_Pregunta set has the same shape, but only their names pair them by number.
        ''' No code here links Respuesta3 to Descripcion_Pregunta3.
        ''' </summary>
        Public Property Respuesta1() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta1Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta1Column) = value
            End Set
        End Property

        Public Property Respuesta2() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta2Column) = value
            End Set
        End Property

        Public Property Respuesta3() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta3Column) = value
            End Set
        End Property

        Public Property Respuesta4() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta4Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta4Column) = value
            End Set
        End Property

        Public Property Respuesta5() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta5Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta5Column) = value
            End Set
        End Property

        Public Property Respuesta6() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta6Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta6Column) = value
            End Set
        End Property

        Public Property Respuesta7() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta7Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta7Column) = value
            End Set
        End Property

        Public Property Respuesta8() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta8Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta8Column) = value
            End Set
        End Property

        Public Property Respuesta9() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta9Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta9Column) = value
            End Set
        End Property

        Public Property Respuesta10() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta10Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta10Column) = value
            End Set
        End Property

        Public Property Respuesta_Extensa() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta_ExtensaColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Respuesta_ExtensaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta1() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta1Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta1Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta2() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta2Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta3() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta3Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta4() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta4Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta4Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta5() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta5Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta5Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta6() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta6Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta6Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta7() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta7Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta7Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta8() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta8Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta8Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta9() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta9Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta9Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta10() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta10Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta10Column) = value
            End Set
        End Property

        Public Property Descripcion_Pregunta_Extensa() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta_ExtensaColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Descripcion_Pregunta_ExtensaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti to CadenaEti6 are six independent String columns, which also exist under the
        ''' same names in the general table.
        ''' </summary>
        Public Property CadenaEti() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEtiColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEtiColumn) = value
            End Set
        End Property

        Public Property CadenaEti2() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEti2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEti2Column) = value
            End Set
        End Property

        Public Property CadenaEti3() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEti3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEti3Column) = value
            End Set
        End Property

        Public Property CadenaEti4() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEti4Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEti4Column) = value
            End Set
        End Property

        Public Property CadenaEti5() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEti5Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEti5Column) = value
            End Set
        End Property

        Public Property CadenaEti6() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEti6Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.CadenaEti6Column) = value
            End Set
        End Property

        Public Property TipoEnvase() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.TipoEnvaseColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.TipoEnvaseColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PropUdSup and PrecioUdSup are stored and returned as given. No arithmetic between them,
        ''' or with Unidades, happens in this row.
        ''' </summary>
        Public Property PropUdSup() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.PropUdSupColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.PropUdSupColumn) = value
            End Set
        End Property

        Public Property PrecioUdSup() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.PrecioUdSupColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.PrecioUdSupColumn) = value
            End Set
        End Property

        Public Property DescAmpliada_Etiquetas() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.DescAmpliada_EtiquetasColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.DescAmpliada_EtiquetasColumn) = value
            End Set
        End Property

        Public Property Cliente_NIF() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Cliente_NIFColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Cliente_NIFColumn) = value
            End Set
        End Property

        Public Property Cliente_NombreComercial() As String
            Get
                Return CType(Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Cliente_NombreComercialColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Cliente_NombreComercialColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True when NumEti holds DBNull, for example after SetNumEtiNull. Checking this
        ''' first avoids the StrongTypingException from the NumEti getter.
        ''' </summary>
        Public Function IsNumEtiNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasTrazabilidadAlbaranesVenta.NumEtiColumn)
        End Function

        ''' <summary>
        ''' Stores Convert.DBNull, which is DBNull.Value. On an attached row this raises the same
        ''' change events as any other set. If the column does not allow DBNull, the assignment
        ''' throws.
        ''' </summary>
        Public Sub SetNumEtiNull()
            Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.NumEtiColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when Fecha_sistema holds DBNull, in which case the Fecha_sistema getter
        ''' would throw StrongTypingException.
        ''' </summary>
        Public Function IsFecha_sistemaNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_sistemaColumn)
        End Function

        ''' <summary>
        ''' Clears Fecha_sistema to DBNull, with the same event and AllowDBNull rules as
        ''' SetNumEtiNull.
        ''' </summary>
        Public Sub SetFecha_sistemaNull()
            Me(Me.tableEtiquetasTrazabilidadAlbaranesVenta.Fecha_sistemaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event argument built by each On* override of the traceability table. It holds the typed row
    ''' and its DataRowAction, both set once in the constructor and exposed read-only. For example,
    ''' adding a row raises the changing and changed events, each with its own instance whose Action
    ''' is Add.
    ''' </summary>
    Public Class EtiquetasTrazabilidadAlbaranesVentaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EtiquetasTrazabilidadAlbaranesVentaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor is public, so code outside the table can build these arguments too. It
        ''' takes the row as given, with no null check.
        ''' </summary>
        Public Sub New(ByVal row As EtiquetasTrazabilidadAlbaranesVentaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The same row object the table holds, not a copy. Setting its properties from a handler
        ''' changes the table and raises further row events.
        ''' </summary>
        Public ReadOnly Property Row() As EtiquetasTrazabilidadAlbaranesVentaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction reported by the table, such as Add, Change, Delete, Commit or
        ''' Rollback.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class EtiquetasGeneralAlbaranesVentaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetasGeneralAlbaranesVentaRow)
        ''' <summary>
        ''' Typed table for general label rows, built the same way as the traceability table but
        ''' with 35 columns. Each of its column names also exists in the traceability table, which
        ''' has 30 more (Lote, the expiry, best-before, packing and production dates,
        ''' Lugar_despiece, and the Respuesta and Descripcion_Pregunta sets). The column objects
        ''' themselves are separate in each table.
        ''' </summary>
        Private columnNumEti As Global.System.Data.DataColumn
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Albaran As Global.System.Data.DataColumn
        Private columnPosicionVisual As Global.System.Data.DataColumn
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        Private columnFecha_Albaran As Global.System.Data.DataColumn
        Private columnNotas_Albaran1 As Global.System.Data.DataColumn
        Private columnNotas_Albaran2 As Global.System.Data.DataColumn
        Private columnNotas_Albaran3 As Global.System.Data.DataColumn
        Private columnNotas_Albaran4 As Global.System.Data.DataColumn
        Private columnNotas_Albaran5 As Global.System.Data.DataColumn
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        Private columnNombre_Delegacion As Global.System.Data.DataColumn
        Private columnDireccion1_Cliente As Global.System.Data.DataColumn
        Private columnDireccion2_Cliente As Global.System.Data.DataColumn
        Private columnDireccion1_Delegacion As Global.System.Data.DataColumn
        Private columnDireccion2_Delegacion As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnFecha_sistema As Global.System.Data.DataColumn
        Private columnCodPLU As Global.System.Data.DataColumn
        Private columnCadenaEti As Global.System.Data.DataColumn
        Private columnCadenaEti2 As Global.System.Data.DataColumn
        Private columnCadenaEti3 As Global.System.Data.DataColumn
        Private columnCadenaEti4 As Global.System.Data.DataColumn
        Private columnCadenaEti5 As Global.System.Data.DataColumn
        Private columnCadenaEti6 As Global.System.Data.DataColumn
        Private columnTipoEnvase As Global.System.Data.DataColumn
        Private columnPropUdSup As Global.System.Data.DataColumn
        Private columnPrecioUdSup As Global.System.Data.DataColumn
        Private columnDescAmpliada_Etiquetas As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnCliente_NIF As Global.System.Data.DataColumn
        Private columnCliente_NombreComercial As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table "EtiquetasGeneralAlbaranesVenta" before InitClass. The dataset's
        ''' InitVars depends on this exact string to find the table again.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "EtiquetasGeneralAlbaranesVenta"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Follows the same copy rules as the traceability table's Friend constructor. The source
        ''' needs a dataset, and CaseSensitive, Locale and Namespace are copied only when they
        ''' differ from that dataset's. Column fields stay Nothing until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only a case-sensitivity setting that differs from the source's dataset is carried
            ' over. An inherited value is left to inherit again.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, "fr-FR" against "es-ES" copies
            ' the locale, and "es-ES" against "es-ES" does not.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the cached column, which is Nothing until InitVars has found "NumEti" in this
        ''' table's Columns. All the column accessors that follow work the same way.
        ''' </summary>
        Public ReadOnly Property NumEtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumEti
            End Get
        End Property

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

        Public ReadOnly Property PosicionVisualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicionVisual
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Fecha_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Albaran
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran1
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran2
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran3
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran4
            End Get
        End Property

        Public ReadOnly Property Notas_Albaran5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas_Albaran5
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Delegacion
            End Get
        End Property

        Public ReadOnly Property Direccion1_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Cliente
            End Get
        End Property

        Public ReadOnly Property Direccion2_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Cliente
            End Get
        End Property

        Public ReadOnly Property Direccion1_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Delegacion
            End Get
        End Property

        Public ReadOnly Property Direccion2_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Delegacion
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property Fecha_sistemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_sistema
            End Get
        End Property

        Public ReadOnly Property CodPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPLU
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

        Public ReadOnly Property DescAmpliada_EtiquetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescAmpliada_Etiquetas
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Cliente_NIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_NIF
            End Get
        End Property

        Public ReadOnly Property Cliente_NombreComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_NombreComercial
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted until AcceptChanges, but not
        ''' detached rows from NewEtiquetasGeneralAlbaranesVentaRow.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based access from 0 to Count - 1. Anything outside that range throws
        ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder creates only
        ''' EtiquetasGeneralAlbaranesVentaRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As EtiquetasGeneralAlbaranesVentaRow
            Get
                Return CType(Me.Rows(index),EtiquetasGeneralAlbaranesVentaRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the generic RowChanging handlers, before the change is applied. An
        ''' exception from a handler goes back to the caller.
        ''' </summary>
        Public Event EtiquetasGeneralAlbaranesVentaRowChanging As EtiquetasGeneralAlbaranesVentaRowChangeEventHandler

        ''' <summary>
        ''' Raised after the generic RowChanged handlers, with the new values already in the row.
        ''' </summary>
        Public Event EtiquetasGeneralAlbaranesVentaRowChanged As EtiquetasGeneralAlbaranesVentaRowChangeEventHandler

        ''' <summary>
        ''' Raised before the row is marked Deleted, while its current values are still readable.
        ''' </summary>
        Public Event EtiquetasGeneralAlbaranesVentaRowDeleting As EtiquetasGeneralAlbaranesVentaRowChangeEventHandler

        ''' <summary>
        ''' Raised after the row is marked Deleted. Only its original version can still be read.
        ''' </summary>
        Public Event EtiquetasGeneralAlbaranesVentaRowDeleted As EtiquetasGeneralAlbaranesVentaRowChangeEventHandler

        ''' <summary>
        ''' The row must be new and detached, taken from this table's
        ''' NewEtiquetasGeneralAlbaranesVentaRow. A row from the traceability table, or one already
        ''' added, makes Rows.Add throw ArgumentException.
        ''' </summary>
        Public Overloads Sub AddEtiquetasGeneralAlbaranesVentaRow(ByVal row As EtiquetasGeneralAlbaranesVentaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a general row from 35 positional values and returns it attached. As in
        ''' the traceability overload, NumEti and Fecha_sistema always get a value here. Clear them
        ''' afterwards with the Set…Null methods if they should be null.
        ''' </summary>
        Public Overloads Function AddEtiquetasGeneralAlbaranesVentaRow( _
                    ByVal NumEti As Integer,  _
                    ByVal Serie As String,  _
                    ByVal Num_Albaran As Decimal,  _
                    ByVal PosicionVisual As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal Notas_Albaran1 As String,  _
                    ByVal Notas_Albaran2 As String,  _
                    ByVal Notas_Albaran3 As String,  _
                    ByVal Notas_Albaran4 As String,  _
                    ByVal Notas_Albaran5 As String,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Nombre_Delegacion As String,  _
                    ByVal Direccion1_Cliente As String,  _
                    ByVal Direccion2_Cliente As String,  _
                    ByVal Direccion1_Delegacion As String,  _
                    ByVal Direccion2_Delegacion As String,  _
                    ByVal Linea As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Fecha_sistema As Date,  _
                    ByVal CodPLU As Decimal,  _
                    ByVal CadenaEti As String,  _
                    ByVal CadenaEti2 As String,  _
                    ByVal CadenaEti3 As String,  _
                    ByVal CadenaEti4 As String,  _
                    ByVal CadenaEti5 As String,  _
                    ByVal CadenaEti6 As String,  _
                    ByVal TipoEnvase As String,  _
                    ByVal PropUdSup As Decimal,  _
                    ByVal PrecioUdSup As Decimal,  _
                    ByVal DescAmpliada_Etiquetas As String,  _
                    ByVal Descripcion As String,  _
                    ByVal Cliente_NIF As String,  _
                    ByVal Cliente_NombreComercial As String) As EtiquetasGeneralAlbaranesVentaRow
            Dim rowEtiquetasGeneralAlbaranesVentaRow As EtiquetasGeneralAlbaranesVentaRow = CType(Me.NewRow,EtiquetasGeneralAlbaranesVentaRow)
            ' Positions here differ from the traceability table. Fecha_sistema is index 20, CodPLU
            ' index 21, Descripcion index 32 and Cliente_NombreComercial index 34. A traceability
            ' row's 65-value ItemArray cannot be reused here: being longer than the 35 columns, it
            ' throws ArgumentException.
            Dim columnValuesArray() As Object = New Object() {NumEti, Serie, Num_Albaran, PosicionVisual, Codigo_Cliente, Fecha_Albaran, Notas_Albaran1, Notas_Albaran2, Notas_Albaran3, Notas_Albaran4, Notas_Albaran5, Nombre_Cliente, Nombre_Delegacion, Direccion1_Cliente, Direccion2_Cliente, Direccion1_Delegacion, Direccion2_Delegacion, Linea, Fecha, Unidades, Fecha_sistema, CodPLU, CadenaEti, CadenaEti2, CadenaEti3, CadenaEti4, CadenaEti5, CadenaEti6, TipoEnvase, PropUdSup, PrecioUdSup, DescAmpliada_Etiquetas, Descripcion, Cliente_NIF, Cliente_NombreComercial}
            ' Each element is converted to its column's type, and a Nothing element counts as no
            ' value supplied.
            rowEtiquetasGeneralAlbaranesVentaRow.ItemArray = columnValuesArray
            ' The row becomes visible to Count and Item only once this add succeeds. On a
            ' constraint failure it is left filled but detached.
            Me.Rows.Add(rowEtiquetasGeneralAlbaranesVentaRow)
            Return rowEtiquetasGeneralAlbaranesVentaRow
        End Function

        ''' <summary>
        ''' The copy built by the base Clone has its own columns and no rows. InitVars points the
        ''' copy's cached column fields at them, so its typed rows read the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EtiquetasGeneralAlbaranesVentaDataTable = CType(MyBase.Clone,EtiquetasGeneralAlbaranesVentaDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Supplies the empty instance the base Clone fills. Returning another class would make
        ''' Clone's CType throw.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EtiquetasGeneralAlbaranesVentaDataTable()
        End Function

        ''' <summary>
        ''' Looks up all 35 column fields by name. A missing name leaves its field Nothing silently,
        ''' until a row property or column accessor uses it.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNumEti = MyBase.Columns("NumEti")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnPosicionVisual = MyBase.Columns("PosicionVisual")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnFecha_Albaran = MyBase.Columns("Fecha_Albaran")
            Me.columnNotas_Albaran1 = MyBase.Columns("Notas_Albaran1")
            Me.columnNotas_Albaran2 = MyBase.Columns("Notas_Albaran2")
            Me.columnNotas_Albaran3 = MyBase.Columns("Notas_Albaran3")
            Me.columnNotas_Albaran4 = MyBase.Columns("Notas_Albaran4")
            Me.columnNotas_Albaran5 = MyBase.Columns("Notas_Albaran5")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnNombre_Delegacion = MyBase.Columns("Nombre_Delegacion")
            Me.columnDireccion1_Cliente = MyBase.Columns("Direccion1_Cliente")
            Me.columnDireccion2_Cliente = MyBase.Columns("Direccion2_Cliente")
            Me.columnDireccion1_Delegacion = MyBase.Columns("Direccion1_Delegacion")
            Me.columnDireccion2_Delegacion = MyBase.Columns("Direccion2_Delegacion")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnFecha_sistema = MyBase.Columns("Fecha_sistema")
            Me.columnCodPLU = MyBase.Columns("CodPLU")
            Me.columnCadenaEti = MyBase.Columns("CadenaEti")
            Me.columnCadenaEti2 = MyBase.Columns("CadenaEti2")
            Me.columnCadenaEti3 = MyBase.Columns("CadenaEti3")
            Me.columnCadenaEti4 = MyBase.Columns("CadenaEti4")
            Me.columnCadenaEti5 = MyBase.Columns("CadenaEti5")
            Me.columnCadenaEti6 = MyBase.Columns("CadenaEti6")
            Me.columnTipoEnvase = MyBase.Columns("TipoEnvase")
            Me.columnPropUdSup = MyBase.Columns("PropUdSup")
            Me.columnPrecioUdSup = MyBase.Columns("PrecioUdSup")
            Me.columnDescAmpliada_Etiquetas = MyBase.Columns("DescAmpliada_Etiquetas")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCliente_NIF = MyBase.Columns("Cliente_NIF")
            Me.columnCliente_NombreComercial = MyBase.Columns("Cliente_NombreComercial")
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with column defaults. It joins this table only through
        ''' AddEtiquetasGeneralAlbaranesVentaRow, and it cannot be added to the traceability table.
        ''' </summary>
        Public Function NewEtiquetasGeneralAlbaranesVentaRow() As EtiquetasGeneralAlbaranesVentaRow
            Return CType(Me.NewRow,EtiquetasGeneralAlbaranesVentaRow)
        End Function

        ''' <summary>
        ''' Every row this table makes comes through here, so all casts to
        ''' EtiquetasGeneralAlbaranesVentaRow in this class succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EtiquetasGeneralAlbaranesVentaRow(builder)
        End Function

        ''' <summary>
        ''' Must name the same class NewRowFromBuilder creates, because the framework uses it to
        ''' build typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EtiquetasGeneralAlbaranesVentaRow)
        End Function

        ''' <summary>
        ''' Runs the generic RowChanged handlers first, then raises the typed event with a new
        ''' argument holding the cast row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EtiquetasGeneralAlbaranesVentaRowChanged(Me, New EtiquetasGeneralAlbaranesVentaRowChangeEvent(CType(e.Row,EtiquetasGeneralAlbaranesVentaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs the generic RowChanging handlers first, then the typed one. A throw from either
        ''' goes back to the code making the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EtiquetasGeneralAlbaranesVentaRowChanging(Me, New EtiquetasGeneralAlbaranesVentaRowChangeEvent(CType(e.Row,EtiquetasGeneralAlbaranesVentaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs the generic RowDeleted handlers first, then raises the typed deleted event. The row
        ''' is already in the Deleted state here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EtiquetasGeneralAlbaranesVentaRowDeleted(Me, New EtiquetasGeneralAlbaranesVentaRowChangeEvent(CType(e.Row,EtiquetasGeneralAlbaranesVentaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs the generic RowDeleting handlers first, then raises the typed deleting event before
        ''' the row is marked.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EtiquetasGeneralAlbaranesVentaRowDeleting(Me, New EtiquetasGeneralAlbaranesVentaRowChangeEvent(CType(e.Row,EtiquetasGeneralAlbaranesVentaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Takes the row out of Rows outright instead of marking it Deleted, so no pending delete
        ''' is left for an adapter update and Count drops at once.
        ''' </summary>
        Public Sub RemoveEtiquetasGeneralAlbaranesVentaRow(ByVal row As EtiquetasGeneralAlbaranesVentaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class EtiquetasGeneralAlbaranesVentaRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning general table, cast once when the row is built. Each property reaches its
        ''' column through it.
        ''' </summary>
        Private tableEtiquetasGeneralAlbaranesVenta As EtiquetasGeneralAlbaranesVentaDataTable

        ''' <summary>
        ''' Only the general table builds these rows, through NewRowFromBuilder. The builder has
        ''' already set Me.Table, so the cast yields the owning typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEtiquetasGeneralAlbaranesVenta = CType(Me.Table,EtiquetasGeneralAlbaranesVentaDataTable)
        End Sub

        ''' <summary>
        ''' Like the traceability row, this row converts an InvalidCastException on read into a
        ''' StrongTypingException only for NumEti and Fecha_sistema. Check IsNumEtiNull before
        ''' reading.
        ''' </summary>
        Public Property NumEti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.NumEtiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The StrongTypingException keeps the original InvalidCastException as its
                    ' inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumEti' in table 'EtiquetasGeneralAlbaranesVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.NumEtiColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No null guard here. A DBNull makes CType to String throw InvalidCastException, and the
        ''' same is true for every other property of this row except NumEti and Fecha_sistema.
        ''' </summary>
        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.SerieColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Albaran, PosicionVisual and Codigo_Cliente are Decimal columns read by plain CType.
        ''' A DBNull in any of them throws on read.
        ''' </summary>
        Public Property Num_Albaran() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Num_AlbaranColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Property PosicionVisual() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.PosicionVisualColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.PosicionVisualColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Codigo_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as a full Date including time of day. Nothing here cuts it to the date part.
        ''' </summary>
        Public Property Fecha_Albaran() As Date
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Fecha_AlbaranColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Fecha_AlbaranColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Notas_Albaran1 to Notas_Albaran5 are five independent String columns, as in the
        ''' traceability row.
        ''' </summary>
        Public Property Notas_Albaran1() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Notas_Albaran1Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Notas_Albaran1Column) = value
            End Set
        End Property

        Public Property Notas_Albaran2() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Notas_Albaran2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Notas_Albaran2Column) = value
            End Set
        End Property

        Public Property Notas_Albaran3() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Notas_Albaran3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Notas_Albaran3Column) = value
            End Set
        End Property

        Public Property Notas_Albaran4() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Notas_Albaran4Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Notas_Albaran4Column) = value
            End Set
        End Property

        Public Property Notas_Albaran5() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Notas_Albaran5Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Notas_Albaran5Column) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Nombre_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Delegacion() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Nombre_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Nombre_DelegacionColumn) = value
            End Set
        End Property

        Public Property Direccion1_Cliente() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Direccion1_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Direccion1_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion2_Cliente() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Direccion2_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Direccion2_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion1_Delegacion() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Direccion1_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Direccion1_DelegacionColumn) = value
            End Set
        End Property

        Public Property Direccion2_Delegacion() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Direccion2_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Direccion2_DelegacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea and Unidades are Decimal and Fecha is Date. None of them is guarded against DBNull
        ''' on read.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.LineaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.FechaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded like NumEti. Use IsFecha_sistemaNull before reading, or SetFecha_sistemaNull to
        ''' clear the value.
        ''' </summary>
        Public Property Fecha_sistema() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Fecha_sistemaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_sistema' in table 'EtiquetasGeneralAlbaranesVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Fecha_sistemaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodPLU is a Decimal column read without a null guard.
        ''' </summary>
        Public Property CodPLU() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.CodPLUColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.CodPLUColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CadenaEti to CadenaEti6 are six separate String columns with the same names as in the
        ''' traceability table. Each is set on its own.
        ''' </summary>
        Public Property CadenaEti() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEtiColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEtiColumn) = value
            End Set
        End Property

        Public Property CadenaEti2() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEti2Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEti2Column) = value
            End Set
        End Property

        Public Property CadenaEti3() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEti3Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEti3Column) = value
            End Set
        End Property

        Public Property CadenaEti4() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEti4Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEti4Column) = value
            End Set
        End Property

        Public Property CadenaEti5() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEti5Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEti5Column) = value
            End Set
        End Property

        Public Property CadenaEti6() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEti6Column),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.CadenaEti6Column) = value
            End Set
        End Property

        Public Property TipoEnvase() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.TipoEnvaseColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.TipoEnvaseColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PropUdSup and PrecioUdSup are stored as given. No value is derived from them in this
        ''' row.
        ''' </summary>
        Public Property PropUdSup() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.PropUdSupColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.PropUdSupColumn) = value
            End Set
        End Property

        Public Property PrecioUdSup() As Decimal
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.PrecioUdSupColumn),Decimal)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.PrecioUdSupColumn) = value
            End Set
        End Property

        Public Property DescAmpliada_Etiquetas() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.DescAmpliada_EtiquetasColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.DescAmpliada_EtiquetasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' In this table Descripcion is near the end of the Add parameters (index 32), not after
        ''' Unidades as in the traceability table.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cliente_NIF() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Cliente_NIFColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Cliente_NIFColumn) = value
            End Set
        End Property

        Public Property Cliente_NombreComercial() As String
            Get
                Return CType(Me(Me.tableEtiquetasGeneralAlbaranesVenta.Cliente_NombreComercialColumn),String)
            End Get
            Set
                Me(Me.tableEtiquetasGeneralAlbaranesVenta.Cliente_NombreComercialColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True when NumEti holds DBNull, for example after SetNumEtiNull, in which case
        ''' the NumEti getter would throw StrongTypingException.
        ''' </summary>
        Public Function IsNumEtiNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasGeneralAlbaranesVenta.NumEtiColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value through Convert.DBNull. It raises the row's change events if the row
        ''' is attached, and throws if the column disallows DBNull.
        ''' </summary>
        Public Sub SetNumEtiNull()
            Me(Me.tableEtiquetasGeneralAlbaranesVenta.NumEtiColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when Fecha_sistema holds DBNull.
        ''' </summary>
        Public Function IsFecha_sistemaNull() As Boolean
            Return Me.IsNull(Me.tableEtiquetasGeneralAlbaranesVenta.Fecha_sistemaColumn)
        End Function

        ''' <summary>
        ''' Clears Fecha_sistema to DBNull under the same event and AllowDBNull rules as
        ''' SetNumEtiNull.
        ''' </summary>
        Public Sub SetFecha_sistemaNull()
            Me(Me.tableEtiquetasGeneralAlbaranesVenta.Fecha_sistemaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event argument for the general table's typed row events. Each On* override creates one
    ''' holding the typed row and its action, both fixed at construction and exposed read-only.
    ''' </summary>
    Public Class EtiquetasGeneralAlbaranesVentaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EtiquetasGeneralAlbaranesVentaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Public, with no null check on row. It stores the two values exactly as given.
        ''' </summary>
        Public Sub New(ByVal row As EtiquetasGeneralAlbaranesVentaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The live row held by the table, not a copy. Property sets made through it from a handler
        ''' raise further row events.
        ''' </summary>
        Public ReadOnly Property Row() As EtiquetasGeneralAlbaranesVentaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction the table reported, for example Add for a new row or Delete when it is
        ''' being deleted.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
