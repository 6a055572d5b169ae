Option Strict Off
Option Explicit On

'Members of the typed DataSet DsRemesasSEPA that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsRemesasSEPA
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached references to the four tables in the base Tables collection, so the typed properties
    ''' return them without a name lookup and a cast on every read. InitClass fills them with
    ''' freshly built tables. InitVars refills them by table name after the collection has been
    ''' filled another way, and leaves a field Nothing when no table of that name is present.
    ''' </summary>
    Private tableRemesas_SubLineas_SEPA As Remesas_SubLineas_SEPADataTable
    Private tableVistaLineasRemesas As VistaLineasRemesasDataTable
    Private tableRemesas_Cabecera_SEPA As Remesas_Cabecera_SEPADataTable
    Private tableRemesas_Lineas_SEPA As Remesas_Lineas_SEPADataTable

    ''' <summary>
    ''' Builds a complete set holding the four empty tables. BeginInit and EndInit bracket
    ''' InitClass, so the schema is laid down as one initialization step. Every typed table property
    ''' returns Nothing until InitClass has run, so nothing in this constructor may read them before
    ''' that call.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        ' InitClass first sets the set-level names, namespace, constraint checking and
        ' serialization mode, and only then creates and adds the tables, so each table joins a set
        ' that is already configured.
        Me.InitClass
        ' EndInit closes the initialization phase opened by BeginInit; from here on the four
        ' tables and their columns are in place.
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the table from the property grid. Content visibility makes the
    ''' designer serializer write out the table's contents instead of assigning this read-only
    ''' property. The getter hands back the field cached by InitClass or InitVars, so on a clone it
    ''' returns the clone's own table, not the source's.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Remesas_SubLineas_SEPA() As Remesas_SubLineas_SEPADataTable
        Get
            Return Me.tableRemesas_SubLineas_SEPA
        End Get
    End Property

    ''' <summary>
    ''' Rows reached through this table turn a DBNull read into StrongTypingException. Before
    ''' reading a field of a VistaLineasRemesasRow, callers should test the matching IsXNull method,
    ''' such as IsImporteNull before Importe.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaLineasRemesas() As VistaLineasRemesasDataTable
        Get
            Return Me.tableVistaLineasRemesas
        End Get
    End Property

    ''' <summary>
    ''' Returns the table that InitClass added third, so in a set built by the constructor it also
    ''' sits at index 2 of Tables.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Remesas_Cabecera_SEPA() As Remesas_Cabecera_SEPADataTable
        Get
            Return Me.tableRemesas_Cabecera_SEPA
        End Get
    End Property

    ''' <summary>
    ''' This table carries the unique key on Num_Remesa and Linea and raises typed row events.
    ''' Handlers attach to the object returned here. A clone holds new table objects, so handlers
    ''' attached to this set's table do not fire for the clone's table and must be attached again
    ''' there.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Remesas_Lineas_SEPA() As Remesas_Lineas_SEPADataTable
        Get
            Return Me.tableRemesas_Lineas_SEPA
        End Get
    End Property

    ''' <summary>
    ''' Copies the schema, without rows, into a new DsRemesasSEPA. The copy comes from the base
    ''' Clone, so InitVars must rebind its cached table fields to the tables actually in its own
    ''' Tables collection. Without that step the typed properties of the copy would not reach those
    ''' tables, and each table's cached column fields would not match the columns the copy holds.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsRemesasSEPA = CType(MyBase.Clone,DsRemesasSEPA)
        ' The parameterless overload passes True, so every table found in the copy also refreshes
        ' its own cached column fields.
        cln.InitVars
        ' The serialization mode is copied explicitly, so the copy writes or omits its schema the
        ' same way as this set. After the constructor the mode is IncludeSchema unless a caller
        ' changed it.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for the full rebind: the table fields plus each table's column fields. Clone uses
    ''' this form.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Points the four table fields at whatever tables the base Tables collection holds under the
    ''' fixed names. With initTable True, each table found also refreshes its own column fields.
    ''' With False, only the table references change and the column fields keep what they held. The
    ''' four lookups are independent of each other, so their order does not matter.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup is by exact table name. A missing table gives Nothing, which CType passes
        ' through as Nothing. A table of this name but of another class makes CType throw
        ' InvalidCastException.
        Me.tableRemesas_SubLineas_SEPA = CType(MyBase.Tables("Remesas_SubLineas_SEPA"),Remesas_SubLineas_SEPADataTable)
        If (initTable = true) Then
            ' The null test lets the rebind run on a set that lacks this table. The field then
            ' stays Nothing, and the Remesas_SubLineas_SEPA property returns Nothing.
            If (Not (Me.tableRemesas_SubLineas_SEPA) Is Nothing) Then
                Me.tableRemesas_SubLineas_SEPA.InitVars
            End If
        End If
        ' VistaLineasRemesas is rebound the same way. If initTable is False, its column fields
        ' keep pointing at the columns they held before, which after the Tables collection was
        ' refilled may not be the columns now in the table.
        Me.tableVistaLineasRemesas = CType(MyBase.Tables("VistaLineasRemesas"),VistaLineasRemesasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaLineasRemesas) Is Nothing) Then
                Me.tableVistaLineasRemesas.InitVars
            End If
        End If
        Me.tableRemesas_Cabecera_SEPA = CType(MyBase.Tables("Remesas_Cabecera_SEPA"),Remesas_Cabecera_SEPADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRemesas_Cabecera_SEPA) Is Nothing) Then
                Me.tableRemesas_Cabecera_SEPA.InitVars
            End If
        End If
        ' For this table the nested InitVars reassigns all 31 column fields by column name. After
        ' this call its row accessors and null helpers reach the columns held by this set.
        Me.tableRemesas_Lineas_SEPA = CType(MyBase.Tables("Remesas_Lineas_SEPA"),Remesas_Lineas_SEPADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRemesas_Lineas_SEPA) Is Nothing) Then
                Me.tableRemesas_Lineas_SEPA.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lays down the set-level schema once, from the constructor. The tables are created and added
    ''' in a fixed order, so in a freshly built set they sit in Tables at indexes 0 to 3:
    ''' Remesas_SubLineas_SEPA, VistaLineasRemesas, Remesas_Cabecera_SEPA, Remesas_Lineas_SEPA. Code
    ''' that walks Tables by index depends on that order. Adding a second table with the same name
    ''' and namespace throws DuplicateNameException, so this runs once per instance.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the set is written as XML, so changing it
        ' changes the shape of that XML.
        Me.DataSetName = "DsRemesasSEPA"
        Me.Prefix = ""
        ' XML read back into the set must use this namespace, or its elements are not matched to
        ' these tables.
        Me.Namespace = "http://tempuri.org/DsRemesasSEPA.xsd"
        ' With EnforceConstraints on, the Num_Remesa plus Linea key of Remesas_Lineas_SEPA is
        ' checked on every add and change. A caller may switch enforcement off for a bulk load.
        ' Switching it back on rechecks all rows and throws ConstraintException at the first
        ' duplicate key.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized copies of the set carry the schema along with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's parameterless constructor runs that table's InitClass inside its own
        ' BeginInit and EndInit before the table is added here. For Remesas_Lineas_SEPA, that is
        ' where its 31 columns, its unique key and its two non-null key columns are created.
        Me.tableRemesas_SubLineas_SEPA = New Remesas_SubLineas_SEPADataTable()
        MyBase.Tables.Add(Me.tableRemesas_SubLineas_SEPA)
        ' VistaLineasRemesas goes second, at index 1; its row class turns empty-cell reads into
        ' StrongTypingException.
        Me.tableVistaLineasRemesas = New VistaLineasRemesasDataTable()
        MyBase.Tables.Add(Me.tableVistaLineasRemesas)
        Me.tableRemesas_Cabecera_SEPA = New Remesas_Cabecera_SEPADataTable()
        MyBase.Tables.Add(Me.tableRemesas_Cabecera_SEPA)
        ' Remesas_Lineas_SEPA is added last. Its key constraint travels with the table into the
        ' set, so from here on the set's EnforceConstraints setting governs it.
        Me.tableRemesas_Lineas_SEPA = New Remesas_Lineas_SEPADataTable()
        MyBase.Tables.Add(Me.tableRemesas_Lineas_SEPA)
    End Sub

    ''' <summary>
    ''' Handler signature for typed Remesas_SubLineas_SEPA row events. The argument carries the
    ''' typed row and the DataRowAction, so a handler needs no cast from DataRow. The same shape
    ''' repeats for each of the other tables.
    ''' </summary>
    Public Delegate Sub Remesas_SubLineas_SEPARowChangeEventHandler(ByVal sender As Object, ByVal e As Remesas_SubLineas_SEPARowChangeEvent)

    Public Delegate Sub VistaLineasRemesasRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaLineasRemesasRowChangeEvent)

    Public Delegate Sub Remesas_Cabecera_SEPARowChangeEventHandler(ByVal sender As Object, ByVal e As Remesas_Cabecera_SEPARowChangeEvent)

    ''' <summary>
    ''' Remesas_Lineas_SEPADataTable declares its four row events with this type. It raises them
    ''' from its OnRow overrides, after the base DataTable has raised its own untyped events.
    ''' </summary>
    Public Delegate Sub Remesas_Lineas_SEPARowChangeEventHandler(ByVal sender As Object, ByVal e As Remesas_Lineas_SEPARowChangeEvent)

    Partial Public Class Remesas_SubLineas_SEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_SubLineas_SEPARow)

        ''' <summary>
        ''' TableName is set before InitClass, so the table carries its name while its columns are
        ''' created. It keeps that name when the DataSet's InitClass adds it to Tables, where the
        ''' DataSet's InitVars later looks it up by that exact name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Remesas_SubLineas_SEPA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds an empty typed table that takes over the name and table-level settings of an
        ''' existing DataTable, without its columns or rows. CaseSensitive, Locale and Namespace are
        ''' copied only where the source overrides its DataSet. Where they match, they stay unset,
        ''' so this table follows the DataSet it later joins. The source must belong to a DataSet,
        ''' or the comparisons throw NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Only the name is taken without a comparison here; the new table does not join any
            ' DataSet in this constructor.
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString. Two CultureInfo objects for
            ' es-ES count as equal and nothing is copied, while es-ES against en-US copies the
            ' source's Locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace strings are compared exactly. A table whose namespace equals its DataSet's
            ' stays unset here, so it keeps following the namespace of the DataSet it belongs to.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without a comparison. MinimumCapacity is only
            ' how many rows the table preallocates, not a limit on how many it can hold.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Every row accessor reaches its cell through these column objects, so each one must
        ''' belong to this table. Handing a column of another table to the row indexer throws
        ''' ArgumentException.
        ''' </summary>
        Public ReadOnly Property Num_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Remesa
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLinea
            End Get
        End Property

        Public ReadOnly Property Num_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie
            End Get
        End Property

        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        Public ReadOnly Property Num_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Recibo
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

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property Fecha_VtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto
            End Get
        End Property

        Public ReadOnly Property Estado_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado_Recibo
            End Get
        End Property

        Public ReadOnly Property Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_IBAN
            End Get
        End Property

        Public ReadOnly Property Cta_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Cliente
            End Get
        End Property

        Public ReadOnly Property Cta_IBAN_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_IBAN_Anterior
            End Get
        End Property

        Public ReadOnly Property Cta_Cliente_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Cliente_Anterior
            End Get
        End Property

        Public ReadOnly Property Notificar_Cambio_CtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificar_Cambio_Cta
            End Get
        End Property

        Public ReadOnly Property Nombre_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Banco
            End Get
        End Property

        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property

        Public ReadOnly Property Notificar_Cambio_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificar_Cambio_Banco
            End Get
        End Property

        Public ReadOnly Property Ref_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef_Mandato
            End Get
        End Property

        Public ReadOnly Property Fecha_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Mandato
            End Get
        End Property

        Public ReadOnly Property Notificar_Cambio_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificar_Cambio_Mandato
            End Get
        End Property

        Public ReadOnly Property Codigo_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Pais
            End Get
        End Property

        Public ReadOnly Property Concepto_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto_Recibo
            End Get
        End Property

        Public ReadOnly Property Direccion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Cliente
            End Get
        End Property

        Public ReadOnly Property CP_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Cliente
            End Get
        End Property

        Public ReadOnly Property Poblacion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Cliente
            End Get
        End Property

        Public ReadOnly Property Apunte_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApunte_Manual
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count, which includes rows marked Deleted until AcceptChanges removes them.
        ''' Browsable(false) keeps it out of the property grid.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class

    Partial Public Class Remesas_SubLineas_SEPARow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed reference to the owning table, cast once in the constructor, so each property
        ''' reaches its column object without casting Me.Table on every access.
        ''' </summary>
        Private tableRemesas_SubLineas_SEPA As Remesas_SubLineas_SEPADataTable

        ''' <summary>
        ''' The DataRowBuilder comes from the table's own row creation, so callers get rows from the
        ''' table instead of building them. The cast of Me.Table throws InvalidCastException if the
        ''' builder belongs to a table of another class.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRemesas_SubLineas_SEPA = CType(Me.Table,Remesas_SubLineas_SEPADataTable)
        End Sub

        ''' <summary>
        ''' The getter converts the stored cell with CType, so a DBNull cell throws
        ''' InvalidCastException straight from the conversion. This differs from
        ''' VistaLineasRemesasRow, whose accessors rethrow as StrongTypingException. The setter
        ''' hands the value to the row indexer, which checks the column's rules and raises the
        ''' table's change events.
        ''' </summary>
        Public Property Num_Remesa() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Num_RemesaColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Num_RemesaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same conversion as Num_Remesa: CType turns the stored value into a Decimal. It fails
        ''' with InvalidCastException on DBNull or on a value that VB cannot convert to a number.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.LineaColumn),Decimal)
            End Get
            Set
                ' Inside a BeginEdit block on the row, the column checks for this write wait until
                ' EndEdit. Outside one, the write is checked and committed at once.
                Me(Me.tableRemesas_SubLineas_SEPA.LineaColumn) = value
            End Set
        End Property

        Public Property SubLinea() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.SubLineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.SubLineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell makes the conversion throw InvalidCastException instead of returning
        ''' Nothing, so a missing series shows up as an exception, not as an empty result.
        ''' </summary>
        Public Property Num_Serie() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Num_SerieColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Num_SerieColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Num_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Num_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns and stores the full Date, including the time of day; no truncation to the date
        ''' part happens here.
        ''' </summary>
        Public Property Fecha_Factura() As Date
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Fecha_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Num_Recibo() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Num_ReciboColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Num_ReciboColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read here without a null guard, while VistaLineasRemesasRow reads the same field name
        ''' behind a StrongTypingException. Code that copies values from this row class must rule
        ''' out DBNull in the source cell first, by calling Me.IsNull with Codigo_ClienteColumn.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Nombre_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Nombre_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No rounding happens in this accessor: setting 12.345 stores and returns 12.345.
        ''' </summary>
        Public Property Importe() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.ImporteColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.ImporteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CType follows VB conversion rules, so a stored Date comes back unchanged, while an empty
        ''' cell throws InvalidCastException.
        ''' </summary>
        Public Property Fecha_Vto() As Date
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Fecha_VtoColumn),Date)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Fecha_VtoColumn) = value
            End Set
        End Property

        Public Property Estado_Recibo() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Estado_ReciboColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Estado_ReciboColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returned exactly as stored; this accessor does no validation, trimming or formatting of
        ''' the account text.
        ''' </summary>
        Public Property Cta_IBAN() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Cta_IBANColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Cta_IBANColumn) = value
            End Set
        End Property

        Public Property Cta_Cliente() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Cta_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Cta_ClienteColumn) = value
            End Set
        End Property

        Public Property Cta_IBAN_Anterior() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Cta_IBAN_AnteriorColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Cta_IBAN_AnteriorColumn) = value
            End Set
        End Property

        Public Property Cta_Cliente_Anterior() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Cta_Cliente_AnteriorColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Cta_Cliente_AnteriorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell throws InvalidCastException, so a flag that was never filled cannot be
        ''' read as False. Test the cell with Me.IsNull and Notificar_Cambio_CtaColumn before
        ''' reading it.
        ''' </summary>
        Public Property Notificar_Cambio_Cta() As Boolean
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Notificar_Cambio_CtaColumn),Boolean)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Notificar_Cambio_CtaColumn) = value
            End Set
        End Property

        Public Property Nombre_Banco() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Nombre_BancoColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Nombre_BancoColumn) = value
            End Set
        End Property

        Public Property BIC() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.BICColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.BICColumn) = value
            End Set
        End Property

        Public Property Notificar_Cambio_Banco() As Boolean
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Notificar_Cambio_BancoColumn),Boolean)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Notificar_Cambio_BancoColumn) = value
            End Set
        End Property

        Public Property Ref_Mandato() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Ref_MandatoColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Ref_MandatoColumn) = value
            End Set
        End Property

        Public Property Fecha_Mandato() As Date
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Fecha_MandatoColumn),Date)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Fecha_MandatoColumn) = value
            End Set
        End Property

        Public Property Notificar_Cambio_Mandato() As Boolean
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Notificar_Cambio_MandatoColumn),Boolean)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Notificar_Cambio_MandatoColumn) = value
            End Set
        End Property

        Public Property Codigo_Pais() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Codigo_PaisColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Codigo_PaisColumn) = value
            End Set
        End Property

        Public Property Concepto_Recibo() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Concepto_ReciboColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Concepto_ReciboColumn) = value
            End Set
        End Property

        Public Property Direccion_Cliente() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Direccion_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Direccion_ClienteColumn) = value
            End Set
        End Property

        Public Property CP_Cliente() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.CP_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.CP_ClienteColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As String
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Poblacion_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Poblacion_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Writing here goes through the row indexer like every setter in this class, so the base
        ''' table raises its column and row change events for it.
        ''' </summary>
        Public Property Apunte_Manual() As Boolean
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.Apunte_ManualColumn),Boolean)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.Apunte_ManualColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Terminal is read as a Decimal here, while Remesas_Lineas_SEPARow exposes its Terminal as
        ''' Object. Copying across stores a boxed Decimal, which the Object-typed column keeps as it
        ''' is.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableRemesas_SubLineas_SEPA.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemesas_SubLineas_SEPA.TerminalColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument pairing the typed row with the DataRowAction that triggered the event. Both
    ''' are fixed in the constructor and exposed read-only; the other row-event argument classes in
    ''' this set share this shape.
    ''' </summary>
    Public Class Remesas_SubLineas_SEPARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Remesas_SubLineas_SEPARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row is kept by reference, so a handler that writes to it writes to the row in the
        ''' table.
        ''' </summary>
        Public Sub New(ByVal row As Remesas_SubLineas_SEPARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Remesas_SubLineas_SEPARow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells the handler which change fired the event, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class VistaLineasRemesasDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaLineasRemesasRow)

        ''' <summary>
        ''' Reached from DsRemesasSEPA.InitClass and from CreateInstance, so every fresh or cloned
        ''' table of this class goes through this constructor and its InitClass.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaLineasRemesas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same settings transfer as in Remesas_SubLineas_SEPADataTable. Name, Prefix and
        ''' MinimumCapacity are always copied. CaseSensitive, Locale and Namespace are copied only
        ''' when the source differs from its DataSet.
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
        ''' Each of the 26 accessors backs one row property of VistaLineasRemesasRow and its IsXNull
        ''' and SetXNull pair.
        ''' </summary>
        Public ReadOnly Property Num_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie
            End Get
        End Property

        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        Public ReadOnly Property Num_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Recibo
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

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property Fecha_VtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto
            End Get
        End Property

        Public ReadOnly Property Estado_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado_Recibo
            End Get
        End Property

        Public ReadOnly Property Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_IBAN
            End Get
        End Property

        Public ReadOnly Property Cta_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Cliente
            End Get
        End Property

        Public ReadOnly Property Cta_IBAN_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_IBAN_Anterior
            End Get
        End Property

        Public ReadOnly Property Cta_Cliente_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Cliente_Anterior
            End Get
        End Property

        Public ReadOnly Property Notificar_Cambio_CtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificar_Cambio_Cta
            End Get
        End Property

        Public ReadOnly Property Nombre_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Banco
            End Get
        End Property

        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property

        ''' <summary>
        ''' The row property, its null helpers and the matching parameter of
        ''' AddVistaLineasRemesasRow all use this same spelling, so code that refers to the column
        ''' must use it too.
        ''' </summary>
        Public ReadOnly Property Notidicar_Cambio_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotidicar_Cambio_Banco
            End Get
        End Property

        Public ReadOnly Property Ref_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef_Mandato
            End Get
        End Property

        Public ReadOnly Property Fecha_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Mandato
            End Get
        End Property

        Public ReadOnly Property Notificar_Cambio_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificar_Cambio_Mandato
            End Get
        End Property

        Public ReadOnly Property Codigo_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Pais
            End Get
        End Property

        Public ReadOnly Property Concepto_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto_Recibo
            End Get
        End Property

        Public ReadOnly Property Direccion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Cliente
            End Get
        End Property

        Public ReadOnly Property CP_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Cliente
            End Get
        End Property

        Public ReadOnly Property Poblacion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Cliente
            End Get
        End Property

        Public ReadOnly Property Apunte_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApunte_Manual
            End Get
        End Property

        ''' <summary>
        ''' Same as Rows.Count, so deleted rows still count here until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(i) returns the row at position i in Rows, in insertion order.
        ''' i must lie between 0 and Count minus 1, or Rows throws IndexOutOfRangeException. A row
        ''' marked Deleted keeps its place and is returned, but reading its fields then throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaLineasRemesasRow
            Get
                Return CType(Me.Rows(index),VistaLineasRemesasRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must come from this table's NewRow and must not be in any table yet. Rows.Add
        ''' throws ArgumentException for a row of another table or one already added. On success the
        ''' row's state becomes Added.
        ''' </summary>
        Public Overloads Sub AddVistaLineasRemesasRow(ByVal row As VistaLineasRemesasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The 26 values are placed by position through
        ''' ItemArray: index 0 takes Num_Serie, 6 takes Importe, 16 takes Notidicar_Cambio_Banco and
        ''' 25 takes Apunte_Manual, so the table's columns must stand in this same order. The Date,
        ''' Decimal and Boolean parameters cannot carry DBNull. To leave such a field empty, call
        ''' its SetXNull method on the returned row.
        ''' </summary>
        Public Overloads Function AddVistaLineasRemesasRow( _
                    ByVal Num_Serie As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Num_Recibo As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Importe As Decimal,  _
                    ByVal Fecha_Vto As Date,  _
                    ByVal Estado_Recibo As Decimal,  _
                    ByVal Cta_IBAN As String,  _
                    ByVal Cta_Cliente As String,  _
                    ByVal Cta_IBAN_Anterior As String,  _
                    ByVal Cta_Cliente_Anterior As String,  _
                    ByVal Notificar_Cambio_Cta As Boolean,  _
                    ByVal Nombre_Banco As String,  _
                    ByVal BIC As String,  _
                    ByVal Notidicar_Cambio_Banco As Boolean,  _
                    ByVal Ref_Mandato As String,  _
                    ByVal Fecha_Mandato As Date,  _
                    ByVal Notificar_Cambio_Mandato As Boolean,  _
                    ByVal Codigo_Pais As String,  _
                    ByVal Concepto_Recibo As String,  _
                    ByVal Direccion_Cliente As String,  _
                    ByVal CP_Cliente As String,  _
                    ByVal Poblacion_Cliente As String,  _
                    ByVal Apunte_Manual As Boolean) As VistaLineasRemesasRow
            ' NewRow returns a detached row carrying the table's schema and default values; it is
            ' not in Rows until the Add call that follows.
            Dim rowVistaLineasRemesasRow As VistaLineasRemesasRow = CType(Me.NewRow,VistaLineasRemesasRow)
            Dim columnValuesArray() As Object = New Object() {Num_Serie, Num_Factura, Fecha_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, Importe, Fecha_Vto, Estado_Recibo, Cta_IBAN, Cta_Cliente, Cta_IBAN_Anterior, Cta_Cliente_Anterior, Notificar_Cambio_Cta, Nombre_Banco, BIC, Notidicar_Cambio_Banco, Ref_Mandato, Fecha_Mandato, Notificar_Cambio_Mandato, Codigo_Pais, Concepto_Recibo, Direccion_Cliente, CP_Cliente, Poblacion_Cliente, Apunte_Manual}
            ' ItemArray writes each value into the column at the same index. An array longer than
            ' the column list throws ArgumentException, and so does a value that cannot be
            ' converted to its column's type, before the row is added.
            rowVistaLineasRemesasRow.ItemArray = columnValuesArray
            ' Constraint checks run here. If one fails, the exception escapes, the row stays
            ' detached and no row is returned.
            Me.Rows.Add(rowVistaLineasRemesasRow)
            Return rowVistaLineasRemesasRow
        End Function

        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance, so the copy is a
        ''' VistaLineasRemesasDataTable, and copies columns and constraints without rows. InitVars
        ''' then refreshes the copy's cached column references, so its typed accessors reach the
        ''' copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaLineasRemesasDataTable = CType(MyBase.Clone,VistaLineasRemesasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it needs an empty table of the same kind, as in
        ''' Clone and Copy; returning the typed class keeps those copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaLineasRemesasDataTable()
        End Function
    End Class

    Partial Public Class VistaLineasRemesasRow
        Inherits Global.System.Data.DataRow
        Private tableVistaLineasRemesas As VistaLineasRemesasDataTable

        ''' <summary>
        ''' The cast of Me.Table ties each row to its VistaLineasRemesasDataTable for its whole
        ''' life, and every accessor below goes through that reference.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaLineasRemesas = CType(Me.Table,VistaLineasRemesasDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull cell makes the conversion throw InvalidCastException. The getter
        ''' rethrows it as StrongTypingException naming the column and table, with the caught
        ''' exception kept as inner exception. Test IsNum_SerieNull first. The setter accepts any
        ''' String, and the row indexer then applies the column's rules.
        ''' </summary>
        Public Property Num_Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Num_SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Serie' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Num_SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A typical guarded read is If Not row.IsNum_FacturaNull() Then n = row.Num_Factura.
        ''' Without the guard, an empty cell throws StrongTypingException instead of yielding 0.
        ''' </summary>
        Public Property Num_Factura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Num_FacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Factura' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Num_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An empty invoice date throws StrongTypingException here; no default date is returned in
        ''' its place.
        ''' </summary>
        Public Property Fecha_Factura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Fecha_FacturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Factura' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Num_Recibo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Num_ReciboColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Recibo' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Num_ReciboColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read through the same guarded pattern. Any value in the cell that cannot be converted to
        ''' Decimal also fails in the conversion and surfaces as the same StrongTypingException.
        ''' </summary>
        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Nombre_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' When summing amounts over the table, the caller must skip rows where IsImporteNull
        ''' returns True, because this getter throws for them. For example, rows holding 10.50,
        ''' DBNull and 4.25 give 14.75 only if the middle row is skipped.
        ''' </summary>
        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.ImporteColumn) = value
            End Set
        End Property

        Public Property Fecha_Vto() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Fecha_VtoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Fecha_VtoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An empty cell throws here, so a row with no state cannot be mistaken for state 0.
        ''' </summary>
        Public Property Estado_Recibo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Estado_ReciboColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado_Recibo' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Estado_ReciboColumn) = value
            End Set
        End Property

        Public Property Cta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Cta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_IBAN' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Cta_IBANColumn) = value
            End Set
        End Property

        Public Property Cta_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Cta_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Cliente' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Cta_ClienteColumn) = value
            End Set
        End Property

        Public Property Cta_IBAN_Anterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Cta_IBAN_AnteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_IBAN_Anterior' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Cta_IBAN_AnteriorColumn) = value
            End Set
        End Property

        Public Property Cta_Cliente_Anterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Cta_Cliente_AnteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Cliente_Anterior' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Cta_Cliente_AnteriorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This flag has three possible states: True, False, and an empty cell that makes the
        ''' getter throw. IsNotificar_Cambio_CtaNull tells the third apart.
        ''' </summary>
        Public Property Notificar_Cambio_Cta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Notificar_Cambio_CtaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notificar_Cambio_Cta' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Notificar_Cambio_CtaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored String. An empty cell throws instead of returning Nothing, so display
        ''' code should call IsNombre_BancoNull first.
        ''' </summary>
        Public Property Nombre_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Nombre_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Banco' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Nombre_BancoColumn) = value
            End Set
        End Property

        Public Property BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIC' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.BICColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same spelling as the column accessor; the StrongTypingException message quotes this name
        ''' too.
        ''' </summary>
        Public Property Notidicar_Cambio_Banco() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Notidicar_Cambio_BancoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notidicar_Cambio_Banco' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Notidicar_Cambio_BancoColumn) = value
            End Set
        End Property

        Public Property Ref_Mandato() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Ref_MandatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref_Mandato' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Ref_MandatoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Date that may be absent, so read it only after IsFecha_MandatoNull returns False. The
        ''' setter cannot store an empty date; use SetFecha_MandatoNull for that.
        ''' </summary>
        Public Property Fecha_Mandato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Fecha_MandatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Mandato' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Fecha_MandatoColumn) = value
            End Set
        End Property

        Public Property Notificar_Cambio_Mandato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Notificar_Cambio_MandatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notificar_Cambio_Mandato' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Notificar_Cambio_MandatoColumn) = value
            End Set
        End Property

        Public Property Codigo_Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Codigo_PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Pais' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Codigo_PaisColumn) = value
            End Set
        End Property

        Public Property Concepto_Recibo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Concepto_ReciboColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Concepto_Recibo' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Concepto_ReciboColumn) = value
            End Set
        End Property

        Public Property Direccion_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Direccion_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Cliente' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Direccion_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String, so a value such as 08001 is returned as 08001, leading zero included.
        ''' </summary>
        Public Property CP_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.CP_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Cliente' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.CP_ClienteColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Poblacion_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Cliente' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Poblacion_ClienteColumn) = value
            End Set
        End Property

        Public Property Apunte_Manual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaLineasRemesas.Apunte_ManualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apunte_Manual' in table 'VistaLineasRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaLineasRemesas.Apunte_ManualColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull compares the cell with DBNull without converting it, so it does not throw on an
        ''' empty cell and serves as the guard for the Num_Serie getter.
        ''' </summary>
        Public Function IsNum_SerieNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Num_SerieColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value through the row indexer, so it raises the usual change events. It is
        ''' refused with NoNullAllowedException if the column does not allow DBNull.
        ''' </summary>
        Public Sub SetNum_SerieNull()
            Me(Me.tableVistaLineasRemesas.Num_SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Num_FacturaColumn)
        End Function

        Public Sub SetNum_FacturaNull()
            Me(Me.tableVistaLineasRemesas.Num_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Fecha_FacturaColumn)
        End Function

        ''' <summary>
        ''' This is how a Date field is emptied, since the Fecha_Factura setter accepts only a Date
        ''' value.
        ''' </summary>
        Public Sub SetFecha_FacturaNull()
            Me(Me.tableVistaLineasRemesas.Fecha_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ReciboNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Num_ReciboColumn)
        End Function

        Public Sub SetNum_ReciboNull()
            Me(Me.tableVistaLineasRemesas.Num_ReciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableVistaLineasRemesas.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableVistaLineasRemesas.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Separates zero from empty: a row holding 0 gives IsImporteNull False and Importe 0,
        ''' while an empty cell gives True and the getter throws.
        ''' </summary>
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.ImporteColumn)
        End Function

        ''' <summary>
        ''' After this call IsImporteNull returns True until a value is written back through the
        ''' Importe setter or the change is rejected.
        ''' </summary>
        Public Sub SetImporteNull()
            Me(Me.tableVistaLineasRemesas.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_VtoNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Fecha_VtoColumn)
        End Function

        Public Sub SetFecha_VtoNull()
            Me(Me.tableVistaLineasRemesas.Fecha_VtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEstado_ReciboNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Estado_ReciboColumn)
        End Function

        Public Sub SetEstado_ReciboNull()
            Me(Me.tableVistaLineasRemesas.Estado_ReciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCta_IBANNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Cta_IBANColumn)
        End Function

        Public Sub SetCta_IBANNull()
            Me(Me.tableVistaLineasRemesas.Cta_IBANColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCta_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Cta_ClienteColumn)
        End Function

        Public Sub SetCta_ClienteNull()
            Me(Me.tableVistaLineasRemesas.Cta_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCta_IBAN_AnteriorNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Cta_IBAN_AnteriorColumn)
        End Function

        Public Sub SetCta_IBAN_AnteriorNull()
            Me(Me.tableVistaLineasRemesas.Cta_IBAN_AnteriorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCta_Cliente_AnteriorNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Cta_Cliente_AnteriorColumn)
        End Function

        Public Sub SetCta_Cliente_AnteriorNull()
            Me(Me.tableVistaLineasRemesas.Cta_Cliente_AnteriorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the third state of the flag; the Notificar_Cambio_Cta getter returns True or
        ''' False only when this returns False.
        ''' </summary>
        Public Function IsNotificar_Cambio_CtaNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Notificar_Cambio_CtaColumn)
        End Function

        Public Sub SetNotificar_Cambio_CtaNull()
            Me(Me.tableVistaLineasRemesas.Notificar_Cambio_CtaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_BancoNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Nombre_BancoColumn)
        End Function

        Public Sub SetNombre_BancoNull()
            Me(Me.tableVistaLineasRemesas.Nombre_BancoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBICNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.BICColumn)
        End Function

        Public Sub SetBICNull()
            Me(Me.tableVistaLineasRemesas.BICColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNotidicar_Cambio_BancoNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Notidicar_Cambio_BancoColumn)
        End Function

        Public Sub SetNotidicar_Cambio_BancoNull()
            Me(Me.tableVistaLineasRemesas.Notidicar_Cambio_BancoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRef_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Ref_MandatoColumn)
        End Function

        Public Sub SetRef_MandatoNull()
            Me(Me.tableVistaLineasRemesas.Ref_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Fecha_MandatoColumn)
        End Function

        Public Sub SetFecha_MandatoNull()
            Me(Me.tableVistaLineasRemesas.Fecha_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNotificar_Cambio_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Notificar_Cambio_MandatoColumn)
        End Function

        Public Sub SetNotificar_Cambio_MandatoNull()
            Me(Me.tableVistaLineasRemesas.Notificar_Cambio_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_PaisNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Codigo_PaisColumn)
        End Function

        Public Sub SetCodigo_PaisNull()
            Me(Me.tableVistaLineasRemesas.Codigo_PaisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConcepto_ReciboNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Concepto_ReciboColumn)
        End Function

        Public Sub SetConcepto_ReciboNull()
            Me(Me.tableVistaLineasRemesas.Concepto_ReciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDireccion_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Direccion_ClienteColumn)
        End Function

        Public Sub SetDireccion_ClienteNull()
            Me(Me.tableVistaLineasRemesas.Direccion_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCP_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.CP_ClienteColumn)
        End Function

        Public Sub SetCP_ClienteNull()
            Me(Me.tableVistaLineasRemesas.CP_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacion_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Poblacion_ClienteColumn)
        End Function

        Public Sub SetPoblacion_ClienteNull()
            Me(Me.tableVistaLineasRemesas.Poblacion_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsApunte_ManualNull() As Boolean
            Return Me.IsNull(Me.tableVistaLineasRemesas.Apunte_ManualColumn)
        End Function

        ''' <summary>
        ''' Each of the 26 fields of this row class has a matching Is and Set pair, ending with this
        ''' one.
        ''' </summary>
        Public Sub SetApunte_ManualNull()
            Me(Me.tableVistaLineasRemesas.Apunte_ManualColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class VistaLineasRemesasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VistaLineasRemesasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As VistaLineasRemesasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As VistaLineasRemesasRow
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

    Partial Public Class Remesas_Cabecera_SEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_Cabecera_SEPARow)

        ''' <summary>
        ''' Reached from DsRemesasSEPA.InitClass, which adds this table third.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Remesas_Cabecera_SEPA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' As in the other typed tables, a source table that belongs to no DataSet makes this
        ''' constructor throw NullReferenceException.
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
        ''' The 15 column accessors, from Num_Remesa to Cabecera_Remesa_3, each hand back a cached
        ''' DataColumn for the row class to index with.
        ''' </summary>
        Public ReadOnly Property Num_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Remesa
            End Get
        End Property

        Public ReadOnly Property Recibo_Papel_FicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibo_Papel_Fichero
            End Get
        End Property

        Public ReadOnly Property Medio_CobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedio_Cobro
            End Get
        End Property

        Public ReadOnly Property Desc_Medio_CobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Medio_Cobro
            End Get
        End Property

        Public ReadOnly Property Fecha_Y_Hora_ConfeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Y_Hora_Confeccion
            End Get
        End Property

        Public ReadOnly Property Fecha_CargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Cargo
            End Get
        End Property

        Public ReadOnly Property Nombre_FicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fichero
            End Get
        End Property

        Public ReadOnly Property Remesa_EmitidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemesa_Emitida
            End Get
        End Property

        Public ReadOnly Property Fecha_Y_Hora_EmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Y_Hora_Emision
            End Get
        End Property

        Public ReadOnly Property Total_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Remesa
            End Get
        End Property

        Public ReadOnly Property Remesa_GeneradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemesa_Generada
            End Get
        End Property

        Public ReadOnly Property Identificacion_MensajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificacion_Mensaje
            End Get
        End Property

        ''' <summary>
        ''' Cabecera_Remesa_1 to Cabecera_Remesa_3 are three separate columns with their own
        ''' accessors, not one indexed field.
        ''' </summary>
        Public ReadOnly Property Cabecera_Remesa_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabecera_Remesa_1
            End Get
        End Property

        Public ReadOnly Property Cabecera_Remesa_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabecera_Remesa_2
            End Get
        End Property

        Public ReadOnly Property Cabecera_Remesa_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabecera_Remesa_3
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access such as table(0). The cast assumes every row in Rows is a
        ''' Remesas_Cabecera_SEPARow, which holds for rows created by this table.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Remesas_Cabecera_SEPARow
            Get
                Return CType(Me.Rows(index),Remesas_Cabecera_SEPARow)
            End Get
        End Property
    End Class

    Public Class Remesas_Cabecera_SEPARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Remesas_Cabecera_SEPARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Remesas_Cabecera_SEPARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Remesas_Cabecera_SEPARow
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

    Partial Public Class Remesas_Lineas_SEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_Lineas_SEPARow)

        ''' <summary>
        ''' Accessors for the columns that InitClass creates; each returns the field that InitClass
        ''' sets and InitVars resets.
        ''' </summary>
        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        Public ReadOnly Property Num_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Recibo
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

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property Fecha_VtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto
            End Get
        End Property

        Public ReadOnly Property Estado_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado_Recibo
            End Get
        End Property

        Public ReadOnly Property Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_IBAN
            End Get
        End Property

        Public ReadOnly Property Cta_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Cliente
            End Get
        End Property

        Public ReadOnly Property Cta_IBAN_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_IBAN_Anterior
            End Get
        End Property

        Public ReadOnly Property Cta_Cliente_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Cliente_Anterior
            End Get
        End Property

        Public ReadOnly Property Notificar_Cambio_CtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificar_Cambio_Cta
            End Get
        End Property

        Public ReadOnly Property Nombre_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Banco
            End Get
        End Property

        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property

        Public ReadOnly Property Notificar_Cambio_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificar_Cambio_Banco
            End Get
        End Property

        Public ReadOnly Property Ref_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRef_Mandato
            End Get
        End Property

        Public ReadOnly Property Fecha_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Mandato
            End Get
        End Property

        Public ReadOnly Property Notificar_Cambio_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotificar_Cambio_Mandato
            End Get
        End Property

        Public ReadOnly Property Codigo_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Pais
            End Get
        End Property

        Public ReadOnly Property Concepto_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto_Recibo
            End Get
        End Property

        Public ReadOnly Property Direccion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Cliente
            End Get
        End Property

        Public ReadOnly Property CP_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Cliente
            End Get
        End Property

        Public ReadOnly Property Poblacion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Cliente
            End Get
        End Property

        Public ReadOnly Property Apunte_AgrupadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApunte_Agrupado
            End Get
        End Property

        Public ReadOnly Property Recibo_ImpresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibo_Impreso
            End Get
        End Property

        Public ReadOnly Property Apunte_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApunte_Manual
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Rows keep insertion order, not key order. After adding key (5, 2) and then (5, 1),
        ''' table(0) is the (5, 2) row. Use Rows.Find with both key values to fetch a row by its
        ''' key.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Remesas_Lineas_SEPARow
            Get
                Return CType(Me.Rows(index),Remesas_Lineas_SEPARow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from the OnRow overrides after the base DataTable has raised its untyped
        ''' RowChanging, RowChanged, RowDeleting and RowDeleted events. Changing and Deleting fire
        ''' before the edit takes effect; Changed and Deleted fire after it.
        ''' </summary>
        Public Event Remesas_Lineas_SEPARowChanging As Remesas_Lineas_SEPARowChangeEventHandler

        Public Event Remesas_Lineas_SEPARowChanged As Remesas_Lineas_SEPARowChangeEventHandler

        Public Event Remesas_Lineas_SEPARowDeleting As Remesas_Lineas_SEPARowChangeEventHandler

        Public Event Remesas_Lineas_SEPARowDeleted As Remesas_Lineas_SEPARowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewRemesas_Lineas_SEPARow on this table and must not be added
        ''' yet. A Num_Remesa and Linea pair that already exists throws ConstraintException and
        ''' leaves the row detached.
        ''' </summary>
        Public Overloads Sub AddRemesas_Lineas_SEPARow(ByVal row As Remesas_Lineas_SEPARow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The 31 values go into the columns by position, in the order InitClass creates them:
        ''' index 0 is Num_Remesa, 1 Linea, 8 Importe, 9 Fecha_Vto and 30 Terminal. The first nine
        ''' parameters are typed. The other 22 are Object because their columns are Object-typed, so
        ''' DBNull.Value can be passed directly for any of them. For example, values 12 and 3 give
        ''' the key (12, 3), and a second call with 12 and 3 throws ConstraintException.
        ''' </summary>
        Public Overloads Function AddRemesas_Lineas_SEPARow( _
                    ByVal Num_Remesa As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Num_Serie As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Num_Recibo As Decimal,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Nombre_Cliente As String,  _
                    ByVal Importe As Decimal,  _
                    ByVal Fecha_Vto As Object,  _
                    ByVal Estado_Recibo As Object,  _
                    ByVal Cta_IBAN As Object,  _
                    ByVal Cta_Cliente As Object,  _
                    ByVal Cta_IBAN_Anterior As Object,  _
                    ByVal Cta_Cliente_Anterior As Object,  _
                    ByVal Notificar_Cambio_Cta As Object,  _
                    ByVal Nombre_Banco As Object,  _
                    ByVal BIC As Object,  _
                    ByVal Notificar_Cambio_Banco As Object,  _
                    ByVal Ref_Mandato As Object,  _
                    ByVal Fecha_Mandato As Object,  _
                    ByVal Notificar_Cambio_Mandato As Object,  _
                    ByVal Codigo_Pais As Object,  _
                    ByVal Concepto_Recibo As Object,  _
                    ByVal Direccion_Cliente As Object,  _
                    ByVal CP_Cliente As Object,  _
                    ByVal Poblacion_Cliente As Object,  _
                    ByVal Apunte_Agrupado As Object,  _
                    ByVal Recibo_Impreso As Object,  _
                    ByVal Apunte_Manual As Object,  _
                    ByVal Terminal As Object) As Remesas_Lineas_SEPARow
            ' NewRow goes through NewRowFromBuilder, so the cast to Remesas_Lineas_SEPARow holds.
            Dim rowRemesas_Lineas_SEPARow As Remesas_Lineas_SEPARow = CType(Me.NewRow,Remesas_Lineas_SEPARow)
            ' This array order must stay in step with the column order in InitClass, because
            ' position is all that maps a value to its column.
            Dim columnValuesArray() As Object = New Object() {Num_Remesa, Linea, Num_Serie, Num_Factura, Fecha_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, Importe, Fecha_Vto, Estado_Recibo, Cta_IBAN, Cta_Cliente, Cta_IBAN_Anterior, Cta_Cliente_Anterior, Notificar_Cambio_Cta, Nombre_Banco, BIC, Notificar_Cambio_Banco, Ref_Mandato, Fecha_Mandato, Notificar_Cambio_Mandato, Codigo_Pais, Concepto_Recibo, Direccion_Cliente, CP_Cliente, Poblacion_Cliente, Apunte_Agrupado, Recibo_Impreso, Apunte_Manual, Terminal}
            ' Typed parameters are boxed into the array, and the Object ones pass through
            ' unchanged, so a DBNull.Value argument reaches its cell as an empty value.
            rowRemesas_Lineas_SEPARow.ItemArray = columnValuesArray
            ' Adding runs the key checks and raises RowChanging and RowChanged, and with them the
            ' typed events declared in this class.
            Me.Rows.Add(rowRemesas_Lineas_SEPARow)
            Return rowRemesas_Lineas_SEPARow
        End Function

        ''' <summary>
        ''' The base Clone calls CreateInstance, which runs this table's full InitClass, and then
        ''' fills the copy from the source schema. InitVars then rebinds all 31 column fields by
        ''' name, so they point at the columns the copy actually holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Remesas_Lineas_SEPADataTable = CType(MyBase.Clone,Remesas_Lineas_SEPADataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returning the typed class keeps the results of Clone and Copy typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Remesas_Lineas_SEPADataTable()
        End Function

        ''' <summary>
        ''' Rebinds all 31 column fields by column name after the base table's columns were set up
        ''' by a path other than InitClass, such as Clone or the DataSet's InitVars. A name that
        ''' matches no column leaves its field Nothing, and the accessors for that column then fail.
        ''' These names must therefore match those given in InitClass exactly.
        ''' </summary>
        Friend Sub InitVars()
            ' Num_Remesa and Linea are rebound first because they form the unique key. The key
            ' constraint itself is copied by the base Clone, not here.
            Me.columnNum_Remesa = MyBase.Columns("Num_Remesa")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnNum_Serie = MyBase.Columns("Num_Serie")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnNum_Recibo = MyBase.Columns("Num_Recibo")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnFecha_Vto = MyBase.Columns("Fecha_Vto")
            Me.columnEstado_Recibo = MyBase.Columns("Estado_Recibo")
            Me.columnCta_IBAN = MyBase.Columns("Cta_IBAN")
            Me.columnCta_Cliente = MyBase.Columns("Cta_Cliente")
            Me.columnCta_IBAN_Anterior = MyBase.Columns("Cta_IBAN_Anterior")
            Me.columnCta_Cliente_Anterior = MyBase.Columns("Cta_Cliente_Anterior")
            Me.columnNotificar_Cambio_Cta = MyBase.Columns("Notificar_Cambio_Cta")
            Me.columnNombre_Banco = MyBase.Columns("Nombre_Banco")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnNotificar_Cambio_Banco = MyBase.Columns("Notificar_Cambio_Banco")
            Me.columnRef_Mandato = MyBase.Columns("Ref_Mandato")
            Me.columnFecha_Mandato = MyBase.Columns("Fecha_Mandato")
            Me.columnNotificar_Cambio_Mandato = MyBase.Columns("Notificar_Cambio_Mandato")
            Me.columnCodigo_Pais = MyBase.Columns("Codigo_Pais")
            Me.columnConcepto_Recibo = MyBase.Columns("Concepto_Recibo")
            Me.columnDireccion_Cliente = MyBase.Columns("Direccion_Cliente")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnApunte_Agrupado = MyBase.Columns("Apunte_Agrupado")
            Me.columnRecibo_Impreso = MyBase.Columns("Recibo_Impreso")
            Me.columnApunte_Manual = MyBase.Columns("Apunte_Manual")
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        ''' <summary>
        ''' Creates the 31 columns in the fixed order that AddRemesas_Lineas_SEPARow relies on, then
        ''' the key. The first nine columns carry concrete types. The other 22 are Object-typed and
        ''' store any value as given, without conversion. Each column uses MappingType.Element, so
        ''' it is written as a child element in XML, and none has a computed expression.
        ''' </summary>
        Private Sub InitClass()
            ' The nine typed columns are Decimal for Num_Remesa, Linea, Num_Factura, Num_Recibo,
            ' Codigo_Cliente and Importe, String for Num_Serie and Nombre_Cliente, and Date for
            ' Fecha_Factura. Writes into them are converted to those types by the row indexer.
            Me.columnNum_Remesa = New Global.System.Data.DataColumn("Num_Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Remesa)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnNum_Serie = New Global.System.Data.DataColumn("Num_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnNum_Recibo = New Global.System.Data.DataColumn("Num_Recibo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Recibo)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            ' From here on the columns are Object-typed. A Date and a String are both accepted for
            ' Fecha_Vto and stored as given, so readers must check the runtime type before
            ' converting.
            Me.columnFecha_Vto = New Global.System.Data.DataColumn("Fecha_Vto", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Vto)
            Me.columnEstado_Recibo = New Global.System.Data.DataColumn("Estado_Recibo", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado_Recibo)
            Me.columnCta_IBAN = New Global.System.Data.DataColumn("Cta_IBAN", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_IBAN)
            Me.columnCta_Cliente = New Global.System.Data.DataColumn("Cta_Cliente", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Cliente)
            Me.columnCta_IBAN_Anterior = New Global.System.Data.DataColumn("Cta_IBAN_Anterior", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_IBAN_Anterior)
            Me.columnCta_Cliente_Anterior = New Global.System.Data.DataColumn("Cta_Cliente_Anterior", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Cliente_Anterior)
            Me.columnNotificar_Cambio_Cta = New Global.System.Data.DataColumn("Notificar_Cambio_Cta", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificar_Cambio_Cta)
            Me.columnNombre_Banco = New Global.System.Data.DataColumn("Nombre_Banco", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Banco)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnNotificar_Cambio_Banco = New Global.System.Data.DataColumn("Notificar_Cambio_Banco", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificar_Cambio_Banco)
            Me.columnRef_Mandato = New Global.System.Data.DataColumn("Ref_Mandato", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRef_Mandato)
            Me.columnFecha_Mandato = New Global.System.Data.DataColumn("Fecha_Mandato", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Mandato)
            Me.columnNotificar_Cambio_Mandato = New Global.System.Data.DataColumn("Notificar_Cambio_Mandato", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotificar_Cambio_Mandato)
            Me.columnCodigo_Pais = New Global.System.Data.DataColumn("Codigo_Pais", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Pais)
            Me.columnConcepto_Recibo = New Global.System.Data.DataColumn("Concepto_Recibo", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto_Recibo)
            Me.columnDireccion_Cliente = New Global.System.Data.DataColumn("Direccion_Cliente", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Cliente)
            Me.columnCP_Cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Cliente)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnApunte_Agrupado = New Global.System.Data.DataColumn("Apunte_Agrupado", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApunte_Agrupado)
            Me.columnRecibo_Impreso = New Global.System.Data.DataColumn("Recibo_Impreso", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_Impreso)
            Me.columnApunte_Manual = New Global.System.Data.DataColumn("Apunte_Manual", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApunte_Manual)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            ' Constraint1 makes the pair Num_Remesa and Linea unique, and its True argument makes
            ' that pair the table's primary key, which enables Rows.Find with both values. For
            ' example, rows (5, 1) and (5, 2) coexist, while adding another (5, 1) throws
            ' ConstraintException. Code that looks the constraint up by name in Constraints
            ' depends on the name Constraint1.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum_Remesa, Me.columnLinea}, true))
            ' Both key columns reject DBNull. A row with either key value unset cannot be added,
            ' and SetNum_RemesaNull or SetLineaNull on an added row throws NoNullAllowedException.
            Me.columnNum_Remesa.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row with the table's schema; it counts in Rows only after
        ''' AddRemesas_Lineas_SEPARow(row). Its key cells start empty until set, and adding the row
        ''' that way then throws NoNullAllowedException.
        ''' </summary>
        Public Function NewRemesas_Lineas_SEPARow() As Remesas_Lineas_SEPARow
            Return CType(Me.NewRow,Remesas_Lineas_SEPARow)
        End Function

        ''' <summary>
        ''' Makes NewRow and the table's own loading produce Remesas_Lineas_SEPARow instances. The
        ''' casts in Item, NewRemesas_Lineas_SEPARow and the event overrides depend on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Remesas_Lineas_SEPARow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Remesas_Lineas_SEPARow)
        End Function

        ''' <summary>
        ''' The base call raises the untyped RowChanged event first. The typed event follows with
        ''' the same action and the same row, cast to the typed row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Remesas_Lineas_SEPARowChanged(Me, New Remesas_Lineas_SEPARowChangeEvent(CType(e.Row,Remesas_Lineas_SEPARow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the change takes effect. An exception thrown by a handler propagates to the
        ''' code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Remesas_Lineas_SEPARowChanging(Me, New Remesas_Lineas_SEPARowChangeEvent(CType(e.Row,Remesas_Lineas_SEPARow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row is marked deleted, so reading its current fields in the handler
        ''' throws DeletedRowInaccessibleException.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Remesas_Lineas_SEPARowDeleted(Me, New Remesas_Lineas_SEPARowChangeEvent(CType(e.Row,Remesas_Lineas_SEPARow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before deletion, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Remesas_Lineas_SEPARowDeleting(Me, New Remesas_Lineas_SEPARowChangeEvent(CType(e.Row,Remesas_Lineas_SEPARow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once, so the row leaves the table
        ''' without a Deleted state. A data adapter update then has no delete to send for it.
        ''' Calling Delete on the row instead keeps the deletion pending.
        ''' </summary>
        Public Sub RemoveRemesas_Lineas_SEPARow(ByVal row As Remesas_Lineas_SEPARow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Remesas_Lineas_SEPARow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The column is Object-typed, so the cast to Object never fails, and an empty cell comes
        ''' back as DBNull.Value instead of an exception. Test IsFecha_VtoNull or compare with
        ''' DBNull.Value before converting. The setter stores any value as given, for example a Date
        ''' or a String.
        ''' </summary>
        Public Property Fecha_Vto() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Fecha_VtoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Fecha_VtoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Any value can sit here, so a caller converting with CDec must first rule out
        ''' DBNull.Value, which CDec rejects with InvalidCastException.
        ''' </summary>
        Public Property Estado_Recibo() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Estado_ReciboColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado_Recibo' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Estado_ReciboColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returned as stored: a String written here comes back as the same String, and
        ''' DBNull.Value comes back for an empty cell.
        ''' </summary>
        Public Property Cta_IBAN() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Cta_IBANColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_IBAN' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Cta_IBANColumn) = value
            End Set
        End Property

        Public Property Cta_Cliente() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Cta_ClienteColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Cliente' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Cta_ClienteColumn) = value
            End Set
        End Property

        Public Property Cta_IBAN_Anterior() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Cta_IBAN_AnteriorColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_IBAN_Anterior' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Cta_IBAN_AnteriorColumn) = value
            End Set
        End Property

        Public Property Cta_Cliente_Anterior() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Cta_Cliente_AnteriorColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Cliente_Anterior' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Cta_Cliente_AnteriorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A flag held as Object. It may be a Boolean, DBNull.Value or anything else written to it,
        ''' so CBool on an empty cell throws InvalidCastException.
        ''' </summary>
        Public Property Notificar_Cambio_Cta() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_CtaColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notificar_Cambio_Cta' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_CtaColumn) = value
            End Set
        End Property

        Public Property Nombre_Banco() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Nombre_BancoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Banco' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Nombre_BancoColumn) = value
            End Set
        End Property

        Public Property BIC() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.BICColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIC' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.BICColumn) = value
            End Set
        End Property

        Public Property Notificar_Cambio_Banco() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_BancoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notificar_Cambio_Banco' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_BancoColumn) = value
            End Set
        End Property

        Public Property Ref_Mandato() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Ref_MandatoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ref_Mandato' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Ref_MandatoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Mandato on VistaLineasRemesasRow is a Date, but this returns whatever was stored
        ''' here; a boxed Date must be converted back with CDate.
        ''' </summary>
        Public Property Fecha_Mandato() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Fecha_MandatoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Mandato' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Fecha_MandatoColumn) = value
            End Set
        End Property

        Public Property Notificar_Cambio_Mandato() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_MandatoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notificar_Cambio_Mandato' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_MandatoColumn) = value
            End Set
        End Property

        Public Property Codigo_Pais() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Codigo_PaisColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Pais' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Codigo_PaisColumn) = value
            End Set
        End Property

        Public Property Concepto_Recibo() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Concepto_ReciboColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Concepto_Recibo' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Concepto_ReciboColumn) = value
            End Set
        End Property

        Public Property Direccion_Cliente() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Direccion_ClienteColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Cliente' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Direccion_ClienteColumn) = value
            End Set
        End Property

        Public Property CP_Cliente() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.CP_ClienteColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Cliente' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.CP_ClienteColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Poblacion_ClienteColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Cliente' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Poblacion_ClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Apunte_Agrupado and Recibo_Impreso sit at column indexes 27 and 28, between
        ''' Poblacion_Cliente and Apunte_Manual, matching the order in InitClass.
        ''' </summary>
        Public Property Apunte_Agrupado() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Apunte_AgrupadoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apunte_Agrupado' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Apunte_AgrupadoColumn) = value
            End Set
        End Property

        Public Property Recibo_Impreso() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Recibo_ImpresoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibo_Impreso' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Recibo_ImpresoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Apunte_Manual on VistaLineasRemesasRow is a Boolean, but this hands back the stored
        ''' object; CBool of it throws InvalidCastException when the cell is empty.
        ''' </summary>
        Public Property Apunte_Manual() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.Apunte_ManualColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apunte_Manual' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.Apunte_ManualColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Index 30, the last column. Like the others from Fecha_Vto onward, it returns
        ''' DBNull.Value for an empty cell.
        ''' </summary>
        Public Property Terminal() As Object
            Get
                Try 
                    Return CType(Me(Me.tableRemesas_Lineas_SEPA.TerminalColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Remesas_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemesas_Lineas_SEPA.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Num_Remesa is a key column that rejects DBNull, so this returns False for a row inside
        ''' the table. It can return True for a row from NewRemesas_Lineas_SEPARow before its key is
        ''' set.
        ''' </summary>
        Public Function IsNum_RemesaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Num_RemesaColumn)
        End Function

        ''' <summary>
        ''' On a row already in the table this write is refused with NoNullAllowedException, because
        ''' the key column disallows DBNull.
        ''' </summary>
        Public Sub SetNum_RemesaNull()
            Me(Me.tableRemesas_Lineas_SEPA.Num_RemesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableRemesas_Lineas_SEPA.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Num_Serie has no non-null rule in InitClass, so this can return True even for rows
        ''' inside the table.
        ''' </summary>
        Public Function IsNum_SerieNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Num_SerieColumn)
        End Function

        Public Sub SetNum_SerieNull()
            Me(Me.tableRemesas_Lineas_SEPA.Num_SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Num_FacturaColumn)
        End Function

        Public Sub SetNum_FacturaNull()
            Me(Me.tableRemesas_Lineas_SEPA.Num_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Fecha_FacturaColumn)
        End Function

        Public Sub SetFecha_FacturaNull()
            Me(Me.tableRemesas_Lineas_SEPA.Fecha_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ReciboNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Num_ReciboColumn)
        End Function

        Public Sub SetNum_ReciboNull()
            Me(Me.tableRemesas_Lineas_SEPA.Num_ReciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableRemesas_Lineas_SEPA.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableRemesas_Lineas_SEPA.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.ImporteColumn)
        End Function

        Public Sub SetImporteNull()
            Me(Me.tableRemesas_Lineas_SEPA.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For the Object-typed columns this gives the same answer as comparing Fecha_Vto with
        ''' DBNull.Value.
        ''' </summary>
        Public Function IsFecha_VtoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Fecha_VtoColumn)
        End Function

        Public Sub SetFecha_VtoNull()
            Me(Me.tableRemesas_Lineas_SEPA.Fecha_VtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEstado_ReciboNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Estado_ReciboColumn)
        End Function

        Public Sub SetEstado_ReciboNull()
            Me(Me.tableRemesas_Lineas_SEPA.Estado_ReciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCta_IBANNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Cta_IBANColumn)
        End Function

        Public Sub SetCta_IBANNull()
            Me(Me.tableRemesas_Lineas_SEPA.Cta_IBANColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCta_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Cta_ClienteColumn)
        End Function

        Public Sub SetCta_ClienteNull()
            Me(Me.tableRemesas_Lineas_SEPA.Cta_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCta_IBAN_AnteriorNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Cta_IBAN_AnteriorColumn)
        End Function

        Public Sub SetCta_IBAN_AnteriorNull()
            Me(Me.tableRemesas_Lineas_SEPA.Cta_IBAN_AnteriorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCta_Cliente_AnteriorNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Cta_Cliente_AnteriorColumn)
        End Function

        Public Sub SetCta_Cliente_AnteriorNull()
            Me(Me.tableRemesas_Lineas_SEPA.Cta_Cliente_AnteriorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNotificar_Cambio_CtaNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_CtaColumn)
        End Function

        Public Sub SetNotificar_Cambio_CtaNull()
            Me(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_CtaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_BancoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Nombre_BancoColumn)
        End Function

        Public Sub SetNombre_BancoNull()
            Me(Me.tableRemesas_Lineas_SEPA.Nombre_BancoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBICNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.BICColumn)
        End Function

        Public Sub SetBICNull()
            Me(Me.tableRemesas_Lineas_SEPA.BICColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNotificar_Cambio_BancoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_BancoColumn)
        End Function

        Public Sub SetNotificar_Cambio_BancoNull()
            Me(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_BancoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRef_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Ref_MandatoColumn)
        End Function

        Public Sub SetRef_MandatoNull()
            Me(Me.tableRemesas_Lineas_SEPA.Ref_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Fecha_MandatoColumn)
        End Function

        Public Sub SetFecha_MandatoNull()
            Me(Me.tableRemesas_Lineas_SEPA.Fecha_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNotificar_Cambio_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_MandatoColumn)
        End Function

        Public Sub SetNotificar_Cambio_MandatoNull()
            Me(Me.tableRemesas_Lineas_SEPA.Notificar_Cambio_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_PaisNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Codigo_PaisColumn)
        End Function

        Public Sub SetCodigo_PaisNull()
            Me(Me.tableRemesas_Lineas_SEPA.Codigo_PaisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConcepto_ReciboNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Concepto_ReciboColumn)
        End Function

        Public Sub SetConcepto_ReciboNull()
            Me(Me.tableRemesas_Lineas_SEPA.Concepto_ReciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDireccion_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Direccion_ClienteColumn)
        End Function

        Public Sub SetDireccion_ClienteNull()
            Me(Me.tableRemesas_Lineas_SEPA.Direccion_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCP_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.CP_ClienteColumn)
        End Function

        Public Sub SetCP_ClienteNull()
            Me(Me.tableRemesas_Lineas_SEPA.CP_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacion_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Poblacion_ClienteColumn)
        End Function

        Public Sub SetPoblacion_ClienteNull()
            Me(Me.tableRemesas_Lineas_SEPA.Poblacion_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsApunte_AgrupadoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Apunte_AgrupadoColumn)
        End Function

        Public Sub SetApunte_AgrupadoNull()
            Me(Me.tableRemesas_Lineas_SEPA.Apunte_AgrupadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRecibo_ImpresoNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Recibo_ImpresoColumn)
        End Function

        Public Sub SetRecibo_ImpresoNull()
            Me(Me.tableRemesas_Lineas_SEPA.Recibo_ImpresoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsApunte_ManualNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.Apunte_ManualColumn)
        End Function

        Public Sub SetApunte_ManualNull()
            Me(Me.tableRemesas_Lineas_SEPA.Apunte_ManualColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsNull reads the cell without converting it, so it works whatever kind of value the
        ''' Object-typed Terminal column holds.
        ''' </summary>
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableRemesas_Lineas_SEPA.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableRemesas_Lineas_SEPA.TerminalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Argument carried by the four typed events of Remesas_Lineas_SEPADataTable. A new instance is
    ''' built for each event from the base event's row and action.
    ''' </summary>
    Public Class Remesas_Lineas_SEPARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Remesas_Lineas_SEPARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Remesas_Lineas_SEPARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Remesas_Lineas_SEPARow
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
