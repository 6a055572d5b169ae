Option Strict Off
Option Explicit On

'Members of the typed DataSet DsProveedores that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsProveedores
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds the one typed table this DataSet owns. InitClass fills it at construction. InitVars
    ''' re-reads it by name, so after a Clone it refers to the table inside the copy's own Tables
    ''' collection and not to a table of the source.
    ''' </summary>
    Private tableProveedores As ProveedoresDataTable

    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass, so the schema setup runs as one initialization
    ''' batch. InitClass must run here, because until it does the Proveedores property would return
    ''' Nothing and the row types would have no columns to bind to.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the table from property grids. The Content visibility tells designers
    ''' to serialize what the table holds rather than the reference to it.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Proveedores() As ProveedoresDataTable
        Get
            ' Returns the cached field rather than looking up Tables by name on each call. It is
            ' only as current as the last InitClass or InitVars call on this instance.
            Return Me.tableProveedores
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new DsProveedores without any rows. InitVars must
    ''' then run on the copy so its tableProveedores field, and through InitVars(True) each column
    ''' field, point at the copy's own objects.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsProveedores = CType(MyBase.Clone,DsProveedores)
        cln.InitVars
        ' Copied explicitly so the clone writes or omits its schema on serialization the same way
        ' this instance does.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Passes True so that rebinding the table field also rebinds the table's column fields. This
    ''' is the form Clone relies on.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' With initTable set to False, only the table field is refreshed and the column fields are
    ''' left as they were. The lookup is by the name "Proveedores", so renaming the table in
    ''' InitClass without changing this string would leave the field Nothing.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' DataTableCollection returns Nothing for an unknown name, and CType of Nothing is
        ' allowed. A table of that name that is not a ProveedoresDataTable would raise
        ' InvalidCastException here.
        Me.tableProveedores = CType(MyBase.Tables("Proveedores"),ProveedoresDataTable)
        If (initTable = true) Then
            ' Guards the case where the lookup found no table, so the column rebind is skipped
            ' instead of raising NullReferenceException.
            If (Not (Me.tableProveedores) Is Nothing) Then
                Me.tableProveedores.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet's identity and schema rules and creates its single table. It is private and
    ''' called only from the constructor, inside the BeginInit/EndInit pair.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsProveedores"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsProveedores.xsd"
        ' With constraints enforced, the unique key and the non-null rule that the table puts on
        ' Codigo are checked when rows are added or changed, not deferred.
        Me.EnforceConstraints = true
        ' IncludeSchema makes a serialized DsProveedores carry its own schema, so it can be read
        ' back without the typed classes knowing the layout in advance.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Adding the table to Tables makes this DataSet its owner, which sets table.DataSet. The
        ' copy constructor of ProveedoresDataTable reads that property when comparing settings.
        Me.tableProveedores = New ProveedoresDataTable()
        MyBase.Tables.Add(Me.tableProveedores)
    End Sub

    ''' <summary>
    ''' Signature shared by the table's four typed row events. The args carry the typed row and the
    ''' DataRowAction that caused the event.
    ''' </summary>
    Public Delegate Sub ProveedoresRowChangeEventHandler(ByVal sender As Object, ByVal e As ProveedoresRowChangeEvent)

    Partial Public Class ProveedoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProveedoresRow)
        ''' <summary>
        ''' Cached references to the table's 27 columns. Row properties read them to avoid a lookup
        ''' by name on every access. InitClass fills them when columns are created, and InitVars
        ''' refills them from existing columns after a Clone.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnNombre As Global.System.Data.DataColumn
        Private columnDireccion As Global.System.Data.DataColumn
        Private columnCodigo_Postal As Global.System.Data.DataColumn
        Private columnPoblacion As Global.System.Data.DataColumn
        Private columnProvincia As Global.System.Data.DataColumn
        Private columnNif As Global.System.Data.DataColumn
        Private columnTelefono As Global.System.Data.DataColumn
        Private columnFax As Global.System.Data.DataColumn
        Private columnE_Mail As Global.System.Data.DataColumn
        Private columnDto_Factura As Global.System.Data.DataColumn
        Private columnForma_Pago As Global.System.Data.DataColumn
        Private columnObservaciones As Global.System.Data.DataColumn
        Private columnRecargo_Equivalencia As Global.System.Data.DataColumn
        Private columnCuenta_PGC As Global.System.Data.DataColumn
        Private columnResponsable_Trazabilidad As Global.System.Data.DataColumn
        Private columnDireccion_Trazabilidad As Global.System.Data.DataColumn
        Private columnCodigo_Postal_Trazabilidad As Global.System.Data.DataColumn
        Private columnPoblacion_Trazabilidad As Global.System.Data.DataColumn
        Private columnTelefono1_Trazabilidad As Global.System.Data.DataColumn
        Private columnTelefono2_Trazabilidad As Global.System.Data.DataColumn
        Private columnEMail_Trazabilidad As Global.System.Data.DataColumn
        Private columnEnviar_Email_Publicidad As Global.System.Data.DataColumn
        Private columnCuenta_PGC_Gastos As Global.System.Data.DataColumn
        Private columnInicio_Cta_IBAN As Global.System.Data.DataColumn
        Private columnCuenta_Corriente As Global.System.Data.DataColumn
        Private columnBIC As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name before InitClass so the table can be found as "Proveedores" in the
        ''' DataSet's Tables. BeginInit and EndInit group the creation of all columns and the key
        ''' constraint.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Proveedores"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies naming and culture settings from another table but creates no columns and does
        ''' not call InitClass. Every column field stays Nothing until InitVars runs against columns
        ''' added by some other means.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The source table must belong to a DataSet. Otherwise each table.DataSet access below
            ' raises NullReferenceException.
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when the source overrides its DataSet's setting, so
            ' a table that merely inherits the setting keeps inheriting it here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, a table set to es-ES
            ' inside a DataSet set to en-US has its locale copied, while matching names leave this
            ' table's locale alone.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the cached column. ProveedoresRow.Codigo and FindByCodigo's key column both
        ''' reach the data through it.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        ''' <summary>
        ''' Each column accessor returns its cached field as is. If InitClass or InitVars has not
        ''' filled that field, the accessor returns Nothing, and the row property that uses it then
        ''' fails.
        ''' </summary>
        Public ReadOnly Property Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property

        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        Public ReadOnly Property E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail
            End Get
        End Property

        ''' <summary>
        ''' This column and Forma_Pago below are typed Decimal, while the contact and bank-detail
        ''' columns are String.
        ''' </summary>
        Public ReadOnly Property Dto_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Factura
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        ''' <summary>
        ''' Boolean column, as is Enviar_Email_Publicidad. Their row getters throw
        ''' StrongTypingException on DBNull instead of returning False.
        ''' </summary>
        Public ReadOnly Property Recargo_EquivalenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo_Equivalencia
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC
            End Get
        End Property

        Public ReadOnly Property Responsable_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsable_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Direccion_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Codigo_Postal_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Poblacion_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Telefono1_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Telefono2_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property EMail_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Enviar_Email_PublicidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviar_Email_Publicidad
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGC_GastosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC_Gastos
            End Get
        End Property

        ''' <summary>
        ''' This column and the two after it hold bank account data as plain strings. No format or
        ''' length is enforced at this level.
        ''' </summary>
        Public ReadOnly Property Inicio_Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInicio_Cta_IBAN
            End Get
        End Property

        Public ReadOnly Property Cuenta_CorrienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Corriente
            End Get
        End Property

        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property

        ''' <summary>
        ''' Reads Rows.Count, which includes rows marked Deleted until their changes are accepted.
        ''' It can therefore exceed the number of rows a caller sees as live.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position and casts to ProveedoresRow. The cast holds because
        ''' NewRowFromBuilder builds each row of this table as that type. An index outside 0 to
        ''' Count minus 1 raises IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProveedoresRow
            Get
                Return CType(Me.Rows(index),ProveedoresRow)
            End Get
        End Property

        ''' <summary>
        ''' The OnRowChanging override raises this event after the base DataTable has raised its own
        ''' RowChanging.
        ''' </summary>
        Public Event ProveedoresRowChanging As ProveedoresRowChangeEventHandler

        Public Event ProveedoresRowChanged As ProveedoresRowChangeEventHandler

        ''' <summary>
        ''' The OnRowDeleting override raises this event before a row is removed or marked Deleted.
        ''' The ProveedoresRowDeleted event below follows once the deletion has happened.
        ''' </summary>
        Public Event ProveedoresRowDeleting As ProveedoresRowChangeEventHandler

        Public Event ProveedoresRowDeleted As ProveedoresRowChangeEventHandler

        ''' <summary>
        ''' The row must have come from this table's NewProveedoresRow and not yet be attached.
        ''' Adding it checks the unique key and non-null rule on Codigo, so a missing or duplicate
        ''' Codigo throws and the row is not added.
        ''' </summary>
        Public Overloads Sub AddProveedoresRow(ByVal row As ProveedoresRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and attaches a row in one call, and returns the attached row so callers
        ''' can keep working with it. The parameters map to columns purely by position.
        ''' </summary>
        Public Overloads Function AddProveedoresRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Nombre As String,  _
                    ByVal Direccion As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Provincia As String,  _
                    ByVal Nif As String,  _
                    ByVal Telefono As String,  _
                    ByVal Fax As String,  _
                    ByVal E_Mail As String,  _
                    ByVal Dto_Factura As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Observaciones As String,  _
                    ByVal Recargo_Equivalencia As Boolean,  _
                    ByVal Cuenta_PGC As String,  _
                    ByVal Responsable_Trazabilidad As String,  _
                    ByVal Direccion_Trazabilidad As String,  _
                    ByVal Codigo_Postal_Trazabilidad As String,  _
                    ByVal Poblacion_Trazabilidad As String,  _
                    ByVal Telefono1_Trazabilidad As String,  _
                    ByVal Telefono2_Trazabilidad As String,  _
                    ByVal EMail_Trazabilidad As String,  _
                    ByVal Enviar_Email_Publicidad As Boolean,  _
                    ByVal Cuenta_PGC_Gastos As String,  _
                    ByVal Inicio_Cta_IBAN As String,  _
                    ByVal Cuenta_Corriente As String,  _
                    ByVal BIC As String) As ProveedoresRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast to ProveedoresRow
            ' succeeds.
            Dim rowProveedoresRow As ProveedoresRow = CType(Me.NewRow,ProveedoresRow)
            ' The array order must match the column order that InitClass creates. Swapping two
            ' parameters of the same type, such as Telefono and Fax, would store each value in the
            ' other's column without any error.
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, Direccion, Codigo_Postal, Poblacion, Provincia, Nif, Telefono, Fax, E_Mail, Dto_Factura, Forma_Pago, Observaciones, Recargo_Equivalencia, Cuenta_PGC, Responsable_Trazabilidad, Direccion_Trazabilidad, Codigo_Postal_Trazabilidad, Poblacion_Trazabilidad, Telefono1_Trazabilidad, Telefono2_Trazabilidad, EMail_Trazabilidad, Enviar_Email_Publicidad, Cuenta_PGC_Gastos, Inicio_Cta_IBAN, Cuenta_Corriente, BIC}
            ' ItemArray converts each value to its column's type. A value that cannot convert, or
            ' an array longer than the column list, throws before the row is added.
            rowProveedoresRow.ItemArray = columnValuesArray
            ' The uniqueness of Codigo is checked here. For example, calling this with Codigo 5
            ' when a row with Codigo 5 exists throws ConstraintException, and the new row stays
            ' detached.
            Me.Rows.Add(rowProveedoresRow)
            Return rowProveedoresRow
        End Function

        ''' <summary>
        ''' The base Clone creates the new table through CreateInstance and copies the columns and
        ''' constraints. InitVars then points the copy's column fields at its own columns, since the
        ''' fields are not carried over by the base.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProveedoresDataTable = CType(MyBase.Clone,ProveedoresDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returning the typed class here is what lets Clone and the other base-class copy
        ''' operations produce a ProveedoresDataTable, so the CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProveedoresDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each column field by name from the columns already present, as after a Clone. A
        ''' name absent from Columns leaves that field Nothing, so these strings must match the
        ''' names in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNif = MyBase.Columns("Nif")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnE_Mail = MyBase.Columns("E_Mail")
            Me.columnDto_Factura = MyBase.Columns("Dto_Factura")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnRecargo_Equivalencia = MyBase.Columns("Recargo_Equivalencia")
            Me.columnCuenta_PGC = MyBase.Columns("Cuenta_PGC")
            Me.columnResponsable_Trazabilidad = MyBase.Columns("Responsable_Trazabilidad")
            Me.columnDireccion_Trazabilidad = MyBase.Columns("Direccion_Trazabilidad")
            Me.columnCodigo_Postal_Trazabilidad = MyBase.Columns("Codigo_Postal_Trazabilidad")
            Me.columnPoblacion_Trazabilidad = MyBase.Columns("Poblacion_Trazabilidad")
            Me.columnTelefono1_Trazabilidad = MyBase.Columns("Telefono1_Trazabilidad")
            Me.columnTelefono2_Trazabilidad = MyBase.Columns("Telefono2_Trazabilidad")
            Me.columnEMail_Trazabilidad = MyBase.Columns("EMail_Trazabilidad")
            Me.columnEnviar_Email_Publicidad = MyBase.Columns("Enviar_Email_Publicidad")
            Me.columnCuenta_PGC_Gastos = MyBase.Columns("Cuenta_PGC_Gastos")
            Me.columnInicio_Cta_IBAN = MyBase.Columns("Inicio_Cta_IBAN")
            Me.columnCuenta_Corriente = MyBase.Columns("Cuenta_Corriente")
            Me.columnBIC = MyBase.Columns("BIC")
        End Sub

        ''' <summary>
        ''' Creates the 27 columns in a fixed order. That order defines the ordinals
        ''' AddProveedoresRow's positional array depends on, so inserting or reordering a column
        ''' here requires the same change there. Each column uses MappingType.Element for XML.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnNif = New Global.System.Data.DataColumn("Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnE_Mail = New Global.System.Data.DataColumn("E_Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail)
            Me.columnDto_Factura = New Global.System.Data.DataColumn("Dto_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Factura)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnRecargo_Equivalencia = New Global.System.Data.DataColumn("Recargo_Equivalencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo_Equivalencia)
            Me.columnCuenta_PGC = New Global.System.Data.DataColumn("Cuenta_PGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC)
            Me.columnResponsable_Trazabilidad = New Global.System.Data.DataColumn("Responsable_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable_Trazabilidad)
            Me.columnDireccion_Trazabilidad = New Global.System.Data.DataColumn("Direccion_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Trazabilidad)
            Me.columnCodigo_Postal_Trazabilidad = New Global.System.Data.DataColumn("Codigo_Postal_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal_Trazabilidad)
            Me.columnPoblacion_Trazabilidad = New Global.System.Data.DataColumn("Poblacion_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Trazabilidad)
            Me.columnTelefono1_Trazabilidad = New Global.System.Data.DataColumn("Telefono1_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1_Trazabilidad)
            Me.columnTelefono2_Trazabilidad = New Global.System.Data.DataColumn("Telefono2_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2_Trazabilidad)
            Me.columnEMail_Trazabilidad = New Global.System.Data.DataColumn("EMail_Trazabilidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail_Trazabilidad)
            Me.columnEnviar_Email_Publicidad = New Global.System.Data.DataColumn("Enviar_Email_Publicidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviar_Email_Publicidad)
            Me.columnCuenta_PGC_Gastos = New Global.System.Data.DataColumn("Cuenta_PGC_Gastos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Gastos)
            Me.columnInicio_Cta_IBAN = New Global.System.Data.DataColumn("Inicio_Cta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInicio_Cta_IBAN)
            Me.columnCuenta_Corriente = New Global.System.Data.DataColumn("Cuenta_Corriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_Corriente)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            ' The True flag makes Codigo the table's primary key as well as a unique constraint.
            ' FindByCodigo's Rows.Find call depends on that key, and without it would throw
            ' MissingPrimaryKeyException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' Codigo may not be DBNull in an attached row, so a new row must have Codigo set
            ' before AddProveedoresRow. Its default is DBNull, so leaving it unset makes the add
            ' fail.
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Searches through the primary key index on Codigo. For example, FindByCodigo(12) returns
        ''' the row whose Codigo is 12, or Nothing if no current row has that key.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As ProveedoresRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ProveedoresRow)
        End Function

        ''' <summary>
        ''' Returns a detached row carrying the column defaults, which is DBNull for every column
        ''' here. It joins the table only when passed to AddProveedoresRow.
        ''' </summary>
        Public Function NewProveedoresRow() As ProveedoresRow
            Return CType(Me.NewRow,ProveedoresRow)
        End Function

        ''' <summary>
        ''' Called by the base class for every row it creates, including during loads and merges.
        ''' That makes every row of this table a ProveedoresRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProveedoresRow(builder)
        End Function

        ''' <summary>
        ''' Lets the base class build correctly typed row arrays, such as the result of Select, for
        ''' this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProveedoresRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so handlers on DataTable.RowChanged run before handlers on the
        ''' typed ProveedoresRowChanged event. Both receive the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProveedoresRowChanged(Me, New ProveedoresRowChangeEvent(CType(e.Row,ProveedoresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is committed. An exception from a handler propagates out of the
        ''' operation that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProveedoresRowChanging(Me, New ProveedoresRowChangeEvent(CType(e.Row,ProveedoresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs after a deletion. The row passed to handlers is then in the Deleted or Detached
        ''' state, so its typed getters may fail when they read its values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProveedoresRowDeleted(Me, New ProveedoresRowChangeEvent(CType(e.Row,ProveedoresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's values can still be read, making this the event to use for
        ''' inspecting a row about to be deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProveedoresRowDeleting(Me, New ProveedoresRowChangeEvent(CType(e.Row,ProveedoresRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection at once instead of marking it Deleted. An adapter
        ''' later saving this table therefore sends no delete for it. Use the row's Delete method
        ''' when the deletion must reach the database.
        ''' </summary>
        Public Sub RemoveProveedoresRow(ByVal row As ProveedoresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ProveedoresRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning typed table, captured once at construction. Every property and null helper
        ''' reaches its column through it.
        ''' </summary>
        Private tableProveedores As ProveedoresDataTable

        ''' <summary>
        ''' Friend so that rows are created only by the table's NewRowFromBuilder. The builder has
        ''' already linked the row to its table, so Me.Table here is the ProveedoresDataTable
        ''' creating it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProveedores = CType(Me.Table,ProveedoresDataTable)
        End Sub

        ''' <summary>
        ''' Reading a DBNull value makes the CType raise InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column. On a fresh row from NewProveedoresRow, Codigo
        ''' is DBNull until set, so reading it throws.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer raises the table's Changing and Changed events.
                ' On an attached row it also checks the key, so setting Codigo to a value another
                ' row holds throws ConstraintException and keeps the old value.
                Me(Me.tableProveedores.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Like every getter here, this throws StrongTypingException on DBNull instead of returning
        ''' Nothing. A caller expecting an optional Nombre should test IsNombreNull first.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.NombreColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.DireccionColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.PoblacionColumn) = value
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.ProvinciaColumn) = value
            End Set
        End Property

        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.NifColumn) = value
            End Set
        End Property

        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.TelefonoColumn) = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.FaxColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.E_MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_Mail' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.E_MailColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull Dto_Factura throws rather than reading as 0. A caller wanting a default must
        ''' test IsDto_FacturaNull and supply the value itself.
        ''' </summary>
        Public Property Dto_Factura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Dto_FacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Factura' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Dto_FacturaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter with the same DBNull rule. The value goes through a plain CType, so a
        ''' stored Decimal such as 30 comes back unchanged.
        ''' </summary>
        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.ObservacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value throws instead of reading as False, so DBNull and False stay distinct for
        ''' callers that check IsRecargo_EquivalenciaNull.
        ''' </summary>
        Public Property Recargo_Equivalencia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Recargo_EquivalenciaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo_Equivalencia' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Recargo_EquivalenciaColumn) = value
            End Set
        End Property

        Public Property Cuenta_PGC() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Cuenta_PGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_PGC' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Cuenta_PGCColumn) = value
            End Set
        End Property

        Public Property Responsable_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Responsable_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Responsable_Trazabilidad' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Responsable_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Direccion_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Direccion_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Trazabilidad' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Direccion_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Codigo_Postal_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal_Trazabilidad' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Codigo_Postal_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Poblacion_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Poblacion_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Trazabilidad' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Poblacion_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Telefono1_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Telefono1_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1_Trazabilidad' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Telefono1_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Telefono2_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Telefono2_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2_Trazabilidad' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Telefono2_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property EMail_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.EMail_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMail_Trazabilidad' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.EMail_TrazabilidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter for the second flag column. As with Recargo_Equivalencia, DBNull raises
        ''' StrongTypingException instead of giving False.
        ''' </summary>
        Public Property Enviar_Email_Publicidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Enviar_Email_PublicidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviar_Email_Publicidad' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Enviar_Email_PublicidadColumn) = value
            End Set
        End Property

        Public Property Cuenta_PGC_Gastos() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Cuenta_PGC_GastosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_PGC_Gastos' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Cuenta_PGC_GastosColumn) = value
            End Set
        End Property

        Public Property Inicio_Cta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Inicio_Cta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inicio_Cta_IBAN' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Inicio_Cta_IBANColumn) = value
            End Set
        End Property

        Public Property Cuenta_Corriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.Cuenta_CorrienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Corriente' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.Cuenta_CorrienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' BIC is the last column in InitClass order, so it is the last element of
        ''' AddProveedoresRow's value array.
        ''' </summary>
        Public Property BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableProveedores.BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIC' in table 'Proveedores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProveedores.BICColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the stored value without casting, so it never throws for DBNull. The table forbids
        ''' DBNull in Codigo, so a true result is expected only on a row not yet added.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.CodigoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in the key column. On an attached row, with constraints enforced, this is
        ''' rejected because Codigo disallows null.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableProveedores.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each IsXNull and SetXNull pair below follows this pattern. The test lets a caller avoid
        ''' the StrongTypingException that the getter raises on DBNull, and the setter is the only
        ''' typed way to store DBNull.
        ''' </summary>
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.NombreColumn)
        End Function

        ''' <summary>
        ''' Goes through the row indexer like the property setter, so the table's Changing and
        ''' Changed events fire for this change too.
        ''' </summary>
        Public Sub SetNombreNull()
            Me(Me.tableProveedores.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.DireccionColumn)
        End Function

        Public Sub SetDireccionNull()
            Me(Me.tableProveedores.DireccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_PostalNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Codigo_PostalColumn)
        End Function

        Public Sub SetCodigo_PostalNull()
            Me(Me.tableProveedores.Codigo_PostalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.PoblacionColumn)
        End Function

        Public Sub SetPoblacionNull()
            Me(Me.tableProveedores.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProvinciaNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.ProvinciaColumn)
        End Function

        Public Sub SetProvinciaNull()
            Me(Me.tableProveedores.ProvinciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNifNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.NifColumn)
        End Function

        Public Sub SetNifNull()
            Me(Me.tableProveedores.NifColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefonoNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.TelefonoColumn)
        End Function

        Public Sub SetTelefonoNull()
            Me(Me.tableProveedores.TelefonoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.FaxColumn)
        End Function

        Public Sub SetFaxNull()
            Me(Me.tableProveedores.FaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsE_MailNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.E_MailColumn)
        End Function

        Public Sub SetE_MailNull()
            Me(Me.tableProveedores.E_MailColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets a caller tell a missing discount apart from an explicit 0 before reading
        ''' Dto_Factura.
        ''' </summary>
        Public Function IsDto_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Dto_FacturaColumn)
        End Function

        Public Sub SetDto_FacturaNull()
            Me(Me.tableProveedores.Dto_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableProveedores.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.ObservacionesColumn)
        End Function

        Public Sub SetObservacionesNull()
            Me(Me.tableProveedores.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Needed before reading Recargo_Equivalencia, since its getter cannot map DBNull to False.
        ''' </summary>
        Public Function IsRecargo_EquivalenciaNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Recargo_EquivalenciaColumn)
        End Function

        Public Sub SetRecargo_EquivalenciaNull()
            Me(Me.tableProveedores.Recargo_EquivalenciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_PGCNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Cuenta_PGCColumn)
        End Function

        Public Sub SetCuenta_PGCNull()
            Me(Me.tableProveedores.Cuenta_PGCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsResponsable_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Responsable_TrazabilidadColumn)
        End Function

        Public Sub SetResponsable_TrazabilidadNull()
            Me(Me.tableProveedores.Responsable_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDireccion_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Direccion_TrazabilidadColumn)
        End Function

        Public Sub SetDireccion_TrazabilidadNull()
            Me(Me.tableProveedores.Direccion_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_Postal_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Codigo_Postal_TrazabilidadColumn)
        End Function

        Public Sub SetCodigo_Postal_TrazabilidadNull()
            Me(Me.tableProveedores.Codigo_Postal_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacion_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Poblacion_TrazabilidadColumn)
        End Function

        Public Sub SetPoblacion_TrazabilidadNull()
            Me(Me.tableProveedores.Poblacion_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefono1_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Telefono1_TrazabilidadColumn)
        End Function

        Public Sub SetTelefono1_TrazabilidadNull()
            Me(Me.tableProveedores.Telefono1_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefono2_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Telefono2_TrazabilidadColumn)
        End Function

        Public Sub SetTelefono2_TrazabilidadNull()
            Me(Me.tableProveedores.Telefono2_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEMail_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.EMail_TrazabilidadColumn)
        End Function

        Public Sub SetEMail_TrazabilidadNull()
            Me(Me.tableProveedores.EMail_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same role for the second Boolean column. A DBNull value here is neither True nor False
        ''' to the getter.
        ''' </summary>
        Public Function IsEnviar_Email_PublicidadNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Enviar_Email_PublicidadColumn)
        End Function

        Public Sub SetEnviar_Email_PublicidadNull()
            Me(Me.tableProveedores.Enviar_Email_PublicidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_PGC_GastosNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Cuenta_PGC_GastosColumn)
        End Function

        Public Sub SetCuenta_PGC_GastosNull()
            Me(Me.tableProveedores.Cuenta_PGC_GastosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInicio_Cta_IBANNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Inicio_Cta_IBANColumn)
        End Function

        Public Sub SetInicio_Cta_IBANNull()
            Me(Me.tableProveedores.Inicio_Cta_IBANColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_CorrienteNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.Cuenta_CorrienteColumn)
        End Function

        Public Sub SetCuenta_CorrienteNull()
            Me(Me.tableProveedores.Cuenta_CorrienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check for the last column. All 27 columns, Codigo included, have an IsXNull and SetXNull
        ''' pair.
        ''' </summary>
        Public Function IsBICNull() As Boolean
            Return Me.IsNull(Me.tableProveedores.BICColumn)
        End Function

        Public Sub SetBICNull()
            Me(Me.tableProveedores.BICColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event argument passed by the table's four typed row events. It pairs the affected row with
    ''' the DataRowAction from the base event.
    ''' </summary>
    Public Class ProveedoresRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProveedoresRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values exactly as given. The table passes the row cast from the base event's
        ''' row and the base event's action.
        ''' </summary>
        Public Sub New(ByVal row As ProveedoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row the event concerns. After a deletion it may no longer allow its values to
        ''' be read.
        ''' </summary>
        Public ReadOnly Property Row() As ProveedoresRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction reported by the base event, such as Add, Change or Delete. Handlers
        ''' can branch on it instead of subscribing to each event separately.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
