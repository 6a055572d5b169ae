Option Strict Off
Option Explicit On

' Typed DataSet DsConfigPasarelaPago: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigPasarelaPago

    ''' <summary>
    ''' Holds the table created by InitClass. InitVars re-reads it from MyBase.Tables by name after
    ''' Clone, or after a table or relation is removed. It therefore points at a table of this
    ''' instance, or is Nothing once that table is gone.
    ''' </summary>
    Private tableConfig_VisaPaylink As Config_VisaPaylinkDataTable

    ''' <summary>
    ''' Same pattern for the table looked up under the name "Config_VisaPayLink_HTTP_Lineas", whose
    ''' rows are keyed by Linea and Terminal.
    ''' </summary>
    Private tableConfig_VisaPayLink_HTTP_Lineas As Config_VisaPayLink_HTTP_LineasDataTable

    ''' <summary>
    ''' Same pattern for the table looked up under the name "Config_Visa_PinPad_Sublineas", whose
    ''' rows are keyed by Linea, LineaConfig and Terminal.
    ''' </summary>
    Private tableConfig_Visa_PinPad_Sublineas As Config_Visa_PinPad_SublineasDataTable

    ''' <summary>
    ''' The overridden SchemaSerializationMode property reads and writes this field. It starts as
    ''' IncludeSchema, and InitClass sets the same value again. Clone copies it to the new set,
    ''' because each instance has its own field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' BeginInit and EndInit bracket the setup. InitClass creates and adds the three tables before
    ''' the handlers are attached, so those adds never reach SchemaChanged. One handler serves both
    ''' collections: removing either a table or a relation makes the set re-read its table fields.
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
    ''' Browsable(false) keeps the table out of property grids.
    ''' DesignerSerializationVisibility.Content makes the designer serialize the table's contents
    ''' rather than the property itself. The getter returns the field, which is Nothing after the
    ''' table has been removed from the set.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_VisaPaylink() As Config_VisaPaylinkDataTable
        Get
            Return Me.tableConfig_VisaPaylink
        End Get
    End Property

    ''' <summary>
    ''' Returns the table whose rows are unique per Linea and Terminal pair; the same attributes
    ''' apply as on the property above.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_VisaPayLink_HTTP_Lineas() As Config_VisaPayLink_HTTP_LineasDataTable
        Get
            Return Me.tableConfig_VisaPayLink_HTTP_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Returns the table whose rows are unique per Linea, LineaConfig and Terminal triple; the same
    ''' attributes apply as on the first table property.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_Visa_PinPad_Sublineas() As Config_Visa_PinPad_SublineasDataTable
        Get
            Return Me.tableConfig_Visa_PinPad_Sublineas
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet reads this property when it serializes the set. Keeping the value in the
    ''' field lets InitClass and Clone set it like any other property.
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
    ''' The Shadows members re-declare the base collections without changing them. Tables and
    ''' Relations return the same objects as MyBase, so adds and removes made through them still
    ''' raise the CollectionChanged events that SchemaChanged listens to.
    ''' </summary>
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
    ''' The base DataSet calls this overridable hook on derived sets. It rebuilds the three tables
    ''' in the constructor's BeginInit, InitClass, EndInit order, but attaches no schema-change
    ''' handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' MyBase.Clone gives a new set with the same schema and no rows. Its table fields must then be
    ''' bound to its own tables, which InitVars does by name. The serialization mode is copied
    ''' because the override stores it in a field of each instance.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigPasarelaPago = CType(MyBase.Clone,DsConfigPasarelaPago)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True): besides the set's fields, each table also re-reads its column
    ''' fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Each table is fetched by name and cast. A name not in the collection yields Nothing, which
    ''' clears the field and skips that table's InitVars. With initTable False, only the three
    ''' set-level fields are refreshed, and the tables keep their column fields as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_VisaPaylink = CType(MyBase.Tables("Config_VisaPaylink"),Config_VisaPaylinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_VisaPaylink) Is Nothing) Then
                Me.tableConfig_VisaPaylink.InitVars
            End If
        End If
        ' Each lookup name must match the TableName that the table's constructor sets. Note the
        ' capital L in "PayLink" here, against the lower-case l in the first table's
        ' "Config_VisaPaylink".
        Me.tableConfig_VisaPayLink_HTTP_Lineas = CType(MyBase.Tables("Config_VisaPayLink_HTTP_Lineas"),Config_VisaPayLink_HTTP_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_VisaPayLink_HTTP_Lineas) Is Nothing) Then
                Me.tableConfig_VisaPayLink_HTTP_Lineas.InitVars
            End If
        End If
        Me.tableConfig_Visa_PinPad_Sublineas = CType(MyBase.Tables("Config_Visa_PinPad_Sublineas"),Config_Visa_PinPad_SublineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Visa_PinPad_Sublineas) Is Nothing) Then
                Me.tableConfig_Visa_PinPad_Sublineas.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' DataSetName, Prefix and Namespace are what WriteXml and WriteXmlSchema write for the set.
    ''' EnforceConstraints True makes the unique keys of the two keyed tables apply on every add and
    ''' change. Tables are added in this order, so Tables(0), Tables(1) and Tables(2) follow the
    ''' order of the three fields.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsConfigPasarelaPago"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigPasarelaPago.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_VisaPaylink = New Config_VisaPaylinkDataTable()
        MyBase.Tables.Add(Me.tableConfig_VisaPaylink)
        Me.tableConfig_VisaPayLink_HTTP_Lineas = New Config_VisaPayLink_HTTP_LineasDataTable()
        MyBase.Tables.Add(Me.tableConfig_VisaPayLink_HTTP_Lineas)
        Me.tableConfig_Visa_PinPad_Sublineas = New Config_Visa_PinPad_SublineasDataTable()
        MyBase.Tables.Add(Me.tableConfig_Visa_PinPad_Sublineas)
    End Sub

    ''' <summary>
    ''' Only removals act. After a table is removed, its lookup in InitVars fails, so its property
    ''' returns Nothing instead of a table that no longer belongs to the set. Additions leave the
    ''' fields unchanged, so a table added later is reachable only through Tables.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Handler shape of the typed row events of Config_VisaPaylinkDataTable; the row inside the
    ''' argument is already typed, so handlers need no cast.
    ''' </summary>
    Public Delegate Sub Config_VisaPaylinkRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_VisaPaylinkRowChangeEvent)

    ''' <summary>
    ''' Same handler shape for the events of Config_VisaPayLink_HTTP_LineasDataTable; the sender is
    ''' the table that raises the event.
    ''' </summary>
    Public Delegate Sub Config_VisaPayLink_HTTP_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_VisaPayLink_HTTP_LineasRowChangeEvent)

    ''' <summary>
    ''' Same handler shape for the events of Config_Visa_PinPad_SublineasDataTable; the sender is
    ''' the table that raises the event.
    ''' </summary>
    Public Delegate Sub Config_Visa_PinPad_SublineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_Visa_PinPad_SublineasRowChangeEvent)

    Partial Public Class Config_VisaPaylinkDataTable

        ''' <summary>
        ''' Column fields: each is exposed by its ...Column property, and the row class reads and
        ''' writes values through these column objects rather than by column name.
        ''' </summary>
        Private columnTerminal As Global.System.Data.DataColumn

        Private columnServidor As Global.System.Data.DataColumn

        Private columnPuerto As Global.System.Data.DataColumn

        Private columnTiempoEspera As Global.System.Data.DataColumn

        Private columnNumSerie As Global.System.Data.DataColumn

        Private columnTCOD As Global.System.Data.DataColumn

        ''' <summary>
        ''' The ticket-header settings come in five triples, Lin, Exp and Cen, for 1 to 5. The Lin
        ''' columns hold strings and the Exp and Cen columns hold Booleans, as the parameters of
        ''' AddConfig_VisaPaylinkRow and the row properties type them.
        ''' </summary>
        Private columnCabeceraTicketLin1 As Global.System.Data.DataColumn

        Private columnCabeceraTicketExp1 As Global.System.Data.DataColumn

        Private columnCabeceraTicketCen1 As Global.System.Data.DataColumn

        Private columnCabeceraTicketLin2 As Global.System.Data.DataColumn

        Private columnCabeceraTicketExp2 As Global.System.Data.DataColumn

        Private columnCabeceraTicketCen2 As Global.System.Data.DataColumn

        Private columnCabeceraTicketLin3 As Global.System.Data.DataColumn

        Private columnCabeceraTicketExp3 As Global.System.Data.DataColumn

        Private columnCabeceraTicketCen3 As Global.System.Data.DataColumn

        Private columnCabeceraTicketLin4 As Global.System.Data.DataColumn

        Private columnCabeceraTicketExp4 As Global.System.Data.DataColumn

        Private columnCabeceraTicketCen4 As Global.System.Data.DataColumn

        Private columnCabeceraTicketLin5 As Global.System.Data.DataColumn

        Private columnCabeceraTicketExp5 As Global.System.Data.DataColumn

        Private columnCabeceraTicketCen5 As Global.System.Data.DataColumn

        Private columnActivoPAYTEF As Global.System.Data.DataColumn

        Private columnActivoePOMo As Global.System.Data.DataColumn

        Private columnePOMo_Usuario As Global.System.Data.DataColumn

        Private columnePOMo_Token As Global.System.Data.DataColumn

        Private columnNoImprimirTicket As Global.System.Data.DataColumn

        Private columnActivoORX As Global.System.Data.DataColumn

        Private columnPuertoORX As Global.System.Data.DataColumn

        Private columnActivoCyteviaPay As Global.System.Data.DataColumn

        Private columnPagoDirecto As Global.System.Data.DataColumn

        Private columnActivoTpvpc As Global.System.Data.DataColumn

        Private columnTipoTpvpc As Global.System.Data.DataColumn

        Private columnTpvpc_Comercio As Global.System.Data.DataColumn

        Private columnTpvpc_Terminal As Global.System.Data.DataColumn

        Private columnTpvpc_Clave As Global.System.Data.DataColumn

        Private columnActivarLog As Global.System.Data.DataColumn

        Private columnCyteviaPayIP As Global.System.Data.DataColumn

        Private columnCyteviaPayPort As Global.System.Data.DataColumn

        Private columnCyteviaPayCertificado As Global.System.Data.DataColumn

        Private columnActivoPAYTEF_Web As Global.System.Data.DataColumn

        Private columnUsuarioPAYTEF_Web As Global.System.Data.DataColumn

        Private columnPasswordPAYTEF_Web As Global.System.Data.DataColumn

        Private columnTCOD_PAYTEF_Web As Global.System.Data.DataColumn

        Private columnActivoREDSYS_Web As Global.System.Data.DataColumn

        Private columnComercioREDSYS_Web As Global.System.Data.DataColumn

        Private columnTerminalREDSYS_Web As Global.System.Data.DataColumn

        Private columnClaveREDSYS_Web As Global.System.Data.DataColumn

        Private columnComercio_GooglePay As Global.System.Data.DataColumn

        Private columnComercio_ApplePay As Global.System.Data.DataColumn

        Private columnActivoEcopaynetWeb As Global.System.Data.DataColumn

        Private columnUsuarioEcopaynetWeb As Global.System.Data.DataColumn

        Private columnPasswordEcopaynetWeb As Global.System.Data.DataColumn

        ''' <summary>
        ''' The four receipt columns are Decimals, as AddConfig_VisaPaylinkRow types them; nothing
        ''' in this class interprets or limits their values.
        ''' </summary>
        Private columnPaytefReciboEstablecimiento As Global.System.Data.DataColumn

        Private columnPaytefReciboCliente As Global.System.Data.DataColumn

        Private columnPasarelaTPVReciboEstablecimiento As Global.System.Data.DataColumn

        Private columnPasarelaTPVReciboCliente As Global.System.Data.DataColumn

        Private columnActivoMultiSafePayWeb As Global.System.Data.DataColumn

        Private columnApiKeyMultiSafePayWeb As Global.System.Data.DataColumn

        Private columnPaytefHTTP_NO_TarjetaEnDevolucion As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name is set before InitClass, so the columns are added to a table already called
        ''' Config_VisaPaylink; BeginInit and EndInit bracket that setup.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_VisaPaylink"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from the given table, with no columns or rows.
        ''' CaseSensitive, Locale and Namespace are taken over only where they differ from the
        ''' owning set's values, so a table that just follows its set leaves these at the new
        ''' table's defaults. Prefix and MinimumCapacity are always copied. table.DataSet is read
        ''' without a check, so the table must belong to a set.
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
        ''' The ...Column properties hand out the column objects. Pass one to the row's IsNull to
        ''' test a column before reading a typed property that throws on DBNull.
        ''' </summary>
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property ServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidor
            End Get
        End Property

        Public ReadOnly Property PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto
            End Get
        End Property

        Public ReadOnly Property TiempoEsperaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempoEspera
            End Get
        End Property

        Public ReadOnly Property NumSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSerie
            End Get
        End Property

        Public ReadOnly Property TCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCOD
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketLin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketLin1
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketExp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketExp1
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketCen1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketCen1
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketLin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketLin2
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketExp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketExp2
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketCen2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketCen2
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketLin3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketLin3
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketExp3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketExp3
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketCen3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketCen3
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketLin4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketLin4
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketExp4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketExp4
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketCen4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketCen4
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketLin5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketLin5
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketExp5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketExp5
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketCen5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketCen5
            End Get
        End Property

        Public ReadOnly Property ActivoPAYTEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivoPAYTEF
            End Get
        End Property

        Public ReadOnly Property ActivoePOMoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivoePOMo
            End Get
        End Property

        Public ReadOnly Property ePOMo_UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnePOMo_Usuario
            End Get
        End Property

        Public ReadOnly Property ePOMo_TokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnePOMo_Token
            End Get
        End Property

        Public ReadOnly Property NoImprimirTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoImprimirTicket
            End Get
        End Property

        Public ReadOnly Property ActivoORXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivoORX
            End Get
        End Property

        Public ReadOnly Property PuertoORXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoORX
            End Get
        End Property

        Public ReadOnly Property ActivoCyteviaPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivoCyteviaPay
            End Get
        End Property

        Public ReadOnly Property PagoDirectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagoDirecto
            End Get
        End Property

        Public ReadOnly Property ActivoTpvpcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivoTpvpc
            End Get
        End Property

        Public ReadOnly Property TipoTpvpcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoTpvpc
            End Get
        End Property

        Public ReadOnly Property Tpvpc_ComercioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpvpc_Comercio
            End Get
        End Property

        Public ReadOnly Property Tpvpc_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpvpc_Terminal
            End Get
        End Property

        Public ReadOnly Property Tpvpc_ClaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpvpc_Clave
            End Get
        End Property

        Public ReadOnly Property ActivarLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivarLog
            End Get
        End Property

        Public ReadOnly Property CyteviaPayIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCyteviaPayIP
            End Get
        End Property

        Public ReadOnly Property CyteviaPayPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCyteviaPayPort
            End Get
        End Property

        Public ReadOnly Property CyteviaPayCertificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCyteviaPayCertificado
            End Get
        End Property

        Public ReadOnly Property ActivoPAYTEF_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivoPAYTEF_Web
            End Get
        End Property

        Public ReadOnly Property UsuarioPAYTEF_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioPAYTEF_Web
            End Get
        End Property

        Public ReadOnly Property PasswordPAYTEF_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasswordPAYTEF_Web
            End Get
        End Property

        Public ReadOnly Property TCOD_PAYTEF_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCOD_PAYTEF_Web
            End Get
        End Property

        Public ReadOnly Property ActivoREDSYS_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivoREDSYS_Web
            End Get
        End Property

        Public ReadOnly Property ComercioREDSYS_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComercioREDSYS_Web
            End Get
        End Property

        Public ReadOnly Property TerminalREDSYS_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminalREDSYS_Web
            End Get
        End Property

        Public ReadOnly Property ClaveREDSYS_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaveREDSYS_Web
            End Get
        End Property

        Public ReadOnly Property Comercio_GooglePayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComercio_GooglePay
            End Get
        End Property

        Public ReadOnly Property Comercio_ApplePayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComercio_ApplePay
            End Get
        End Property

        Public ReadOnly Property ActivoEcopaynetWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivoEcopaynetWeb
            End Get
        End Property

        Public ReadOnly Property UsuarioEcopaynetWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioEcopaynetWeb
            End Get
        End Property

        Public ReadOnly Property PasswordEcopaynetWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasswordEcopaynetWeb
            End Get
        End Property

        Public ReadOnly Property PaytefReciboEstablecimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaytefReciboEstablecimiento
            End Get
        End Property

        Public ReadOnly Property PaytefReciboClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaytefReciboCliente
            End Get
        End Property

        Public ReadOnly Property PasarelaTPVReciboEstablecimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasarelaTPVReciboEstablecimiento
            End Get
        End Property

        Public ReadOnly Property PasarelaTPVReciboClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasarelaTPVReciboCliente
            End Get
        End Property

        Public ReadOnly Property ActivoMultiSafePayWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivoMultiSafePayWeb
            End Get
        End Property

        Public ReadOnly Property ApiKeyMultiSafePayWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApiKeyMultiSafePayWeb
            End Get
        End Property

        Public ReadOnly Property PaytefHTTP_NO_TarjetaEnDevolucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaytefHTTP_NO_TarjetaEnDevolucion
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so it can be
        ''' larger than the number of live rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Cast to the typed row class; an index outside 0 to Count - 1 throws from Rows before the
        ''' cast is reached.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_VisaPaylinkRow
            Get
                Return CType(Me.Rows(index),Config_VisaPaylinkRow)
            End Get
        End Property

        ''' <summary>
        ''' The four events use the typed handler, so a subscriber gets the row as
        ''' Config_VisaPaylinkRow, inside a Config_VisaPaylinkRowChangeEvent together with its
        ''' DataRowAction.
        ''' </summary>
        Public Event Config_VisaPaylinkRowChanging As Config_VisaPaylinkRowChangeEventHandler

        Public Event Config_VisaPaylinkRowChanged As Config_VisaPaylinkRowChangeEventHandler

        Public Event Config_VisaPaylinkRowDeleting As Config_VisaPaylinkRowChangeEventHandler

        Public Event Config_VisaPaylinkRowDeleted As Config_VisaPaylinkRowChangeEventHandler

        ''' <summary>
        ''' Adds a row already made by this table's NewRow; Rows.Add throws if the row belongs to
        ''' another table or is already in this one.
        ''' </summary>
        Public Overloads Sub AddConfig_VisaPaylinkRow(ByVal row As Config_VisaPaylinkRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row from one value per column. Every parameter is typed, so this
        ''' overload cannot leave a Boolean or Decimal column as DBNull. To leave one empty, build
        ''' the row with NewRow and set only the wanted columns.
        ''' </summary>
        Public Overloads Function AddConfig_VisaPaylinkRow(ByVal Terminal As Decimal, ByVal Servidor As String, ByVal Puerto As Decimal, ByVal TiempoEspera As Decimal, ByVal NumSerie As String, ByVal TCOD As String, ByVal CabeceraTicketLin1 As String, ByVal CabeceraTicketExp1 As Boolean, ByVal CabeceraTicketCen1 As Boolean, ByVal CabeceraTicketLin2 As String, ByVal CabeceraTicketExp2 As Boolean, ByVal CabeceraTicketCen2 As Boolean, ByVal CabeceraTicketLin3 As String, ByVal CabeceraTicketExp3 As Boolean, ByVal CabeceraTicketCen3 As Boolean, ByVal CabeceraTicketLin4 As String, ByVal CabeceraTicketExp4 As Boolean, ByVal CabeceraTicketCen4 As Boolean, ByVal CabeceraTicketLin5 As String, ByVal CabeceraTicketExp5 As Boolean, ByVal CabeceraTicketCen5 As Boolean, ByVal ActivoPAYTEF As Boolean, ByVal ActivoePOMo As Boolean, ByVal ePOMo_Usuario As String, ByVal ePOMo_Token As String, ByVal NoImprimirTicket As Boolean, ByVal ActivoORX As Boolean, ByVal PuertoORX As Decimal, ByVal ActivoCyteviaPay As Boolean, ByVal PagoDirecto As Boolean, ByVal ActivoTpvpc As Boolean, ByVal TipoTpvpc As Integer, ByVal Tpvpc_Comercio As String, ByVal Tpvpc_Terminal As Decimal, ByVal Tpvpc_Clave As String, ByVal ActivarLog As Boolean, ByVal CyteviaPayIP As String, ByVal CyteviaPayPort As Decimal, ByVal CyteviaPayCertificado As String, ByVal ActivoPAYTEF_Web As Boolean, ByVal UsuarioPAYTEF_Web As String, ByVal PasswordPAYTEF_Web As String, ByVal TCOD_PAYTEF_Web As String, ByVal ActivoREDSYS_Web As Boolean, ByVal ComercioREDSYS_Web As String, ByVal TerminalREDSYS_Web As Decimal, ByVal ClaveREDSYS_Web As String, ByVal Comercio_GooglePay As String, ByVal Comercio_ApplePay As String, ByVal ActivoEcopaynetWeb As Boolean, ByVal UsuarioEcopaynetWeb As String, ByVal PasswordEcopaynetWeb As String, ByVal PaytefReciboEstablecimiento As Decimal, ByVal PaytefReciboCliente As Decimal, ByVal PasarelaTPVReciboEstablecimiento As Decimal, ByVal PasarelaTPVReciboCliente As Decimal, ByVal ActivoMultiSafePayWeb As Boolean, ByVal ApiKeyMultiSafePayWeb As String, ByVal PaytefHTTP_NO_TarjetaEnDevolucion As Boolean) As Config_VisaPaylinkRow
            Dim rowConfig_VisaPaylinkRow As Config_VisaPaylinkRow = CType(Me.NewRow,Config_VisaPaylinkRow)
            ' ItemArray fills columns by position, so this array must keep the order in which the
            ' columns are added to the table. For example, swapping Servidor and NumSerie here
            ' still compiles and runs, because both are strings, but stores each value in the
            ' other's column.
            Dim columnValuesArray() As Object = New Object() {Terminal, Servidor, Puerto, TiempoEspera, NumSerie, TCOD, CabeceraTicketLin1, CabeceraTicketExp1, CabeceraTicketCen1, CabeceraTicketLin2, CabeceraTicketExp2, CabeceraTicketCen2, CabeceraTicketLin3, CabeceraTicketExp3, CabeceraTicketCen3, CabeceraTicketLin4, CabeceraTicketExp4, CabeceraTicketCen4, CabeceraTicketLin5, CabeceraTicketExp5, CabeceraTicketCen5, ActivoPAYTEF, ActivoePOMo, ePOMo_Usuario, ePOMo_Token, NoImprimirTicket, ActivoORX, PuertoORX, ActivoCyteviaPay, PagoDirecto, ActivoTpvpc, TipoTpvpc, Tpvpc_Comercio, Tpvpc_Terminal, Tpvpc_Clave, ActivarLog, CyteviaPayIP, CyteviaPayPort, CyteviaPayCertificado, ActivoPAYTEF_Web, UsuarioPAYTEF_Web, PasswordPAYTEF_Web, TCOD_PAYTEF_Web, ActivoREDSYS_Web, ComercioREDSYS_Web, TerminalREDSYS_Web, ClaveREDSYS_Web, Comercio_GooglePay, Comercio_ApplePay, ActivoEcopaynetWeb, UsuarioEcopaynetWeb, PasswordEcopaynetWeb, PaytefReciboEstablecimiento, PaytefReciboCliente, PasarelaTPVReciboEstablecimiento, PasarelaTPVReciboCliente, ActivoMultiSafePayWeb, ApiKeyMultiSafePayWeb, PaytefHTTP_NO_TarjetaEnDevolucion}
            rowConfig_VisaPaylinkRow.ItemArray = columnValuesArray
            ' Rows.Add checks the table's constraints and raises the row change events; if it
            ' throws, the row stays detached and is not returned.
            Me.Rows.Add(rowConfig_VisaPaylinkRow)
            Return rowConfig_VisaPaylinkRow
        End Function

        ''' <summary>
        ''' Rows.Find needs a primary key on the table and takes the terminal as its only key value;
        ''' it returns Nothing when no row has that terminal.
        ''' </summary>
        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_VisaPaylinkRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_VisaPaylinkRow)
        End Function

        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance. InitVars then re-reads the column
        ''' fields by name from the copy's own columns, so the copy's row properties index its
        ''' columns and not this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_VisaPaylinkDataTable = CType(MyBase.Clone,Config_VisaPaylinkDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base Clone and Copy, so a copy is again a Config_VisaPaylinkDataTable and
        ''' the cast in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_VisaPaylinkDataTable()
        End Function
    End Class

    Partial Public Class Config_VisaPaylinkRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The typed table is cached once per row. A row never moves to another table, so the cast
        ''' in the constructor stays valid for the row's whole life.
        ''' </summary>
        Private tableConfig_VisaPaylink As Config_VisaPaylinkDataTable

        ''' <summary>
        ''' Friend: rows are built only through the table's row builder, which hands over the table
        ''' the row belongs to.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_VisaPaylink = CType(Me.Table,Config_VisaPaylinkDataTable)
        End Sub

        ''' <summary>
        ''' Every getter below follows one rule. The value is cast to the column's type, and DBNull,
        ''' which fails that cast, comes back as a StrongTypingException naming the column and
        ''' table, with the original InvalidCastException inside. Setters write through the column
        ''' object; for a row in the table, that checks constraints and raises the change events at
        ''' once, unless the row is inside BeginEdit.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.TerminalColumn) = value
            End Set
        End Property

        Public Property Servidor() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.ServidorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Servidor' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.ServidorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Puerto and TiempoEspera are Decimals, so a port or wait value is stored and returned as
        ''' Decimal; callers that need an Integer must convert it, and nothing here checks the
        ''' range.
        ''' </summary>
        Public Property Puerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.PuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.PuertoColumn) = value
            End Set
        End Property

        Public Property TiempoEspera() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.TiempoEsperaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TiempoEspera' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.TiempoEsperaColumn) = value
            End Set
        End Property

        Public Property CabeceraTicketLin1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketLin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketLin1' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketLin1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The flag getters have no fallback to False: a DBNull flag throws, unlike the getters of
        ''' DsConfigPGC's tables, which return 0 or "".
        ''' </summary>
        Public Property CabeceraTicketExp1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketExp1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketExp1' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketExp1Column) = value
            End Set
        End Property

        Public Property CabeceraTicketCen1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketCen1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketCen1' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketCen1Column) = value
            End Set
        End Property

        Public Property CabeceraTicketLin2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketLin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketLin2' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketLin2Column) = value
            End Set
        End Property

        Public Property CabeceraTicketExp2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketExp2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketExp2' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketExp2Column) = value
            End Set
        End Property

        Public Property CabeceraTicketCen2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketCen2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketCen2' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketCen2Column) = value
            End Set
        End Property

        Public Property CabeceraTicketLin3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketLin3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketLin3' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketLin3Column) = value
            End Set
        End Property

        Public Property CabeceraTicketExp3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketExp3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketExp3' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketExp3Column) = value
            End Set
        End Property

        Public Property CabeceraTicketCen3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketCen3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketCen3' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketCen3Column) = value
            End Set
        End Property

        Public Property CabeceraTicketLin4() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketLin4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketLin4' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketLin4Column) = value
            End Set
        End Property

        Public Property CabeceraTicketExp4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketExp4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketExp4' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketExp4Column) = value
            End Set
        End Property

        Public Property CabeceraTicketCen4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketCen4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketCen4' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketCen4Column) = value
            End Set
        End Property

        Public Property CabeceraTicketLin5() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketLin5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketLin5' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketLin5Column) = value
            End Set
        End Property

        Public Property CabeceraTicketExp5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketExp5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketExp5' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketExp5Column) = value
            End Set
        End Property

        Public Property CabeceraTicketCen5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CabeceraTicketCen5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketCen5' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CabeceraTicketCen5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule for NoImprimirTicket: a row loaded with this column NULL throws here. Code
        ''' that treats a missing value as False has to test IsNull(NoImprimirTicketColumn) first.
        ''' </summary>
        Public Property NoImprimirTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.NoImprimirTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoImprimirTicket' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.NoImprimirTicketColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ActivarLog is read and written like the other Boolean flags; a NULL value throws on read
        ''' rather than turning logging off.
        ''' </summary>
        Public Property ActivarLog() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.ActivarLogColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivarLog' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.ActivarLogColumn) = value
            End Set
        End Property

        Public Property CyteviaPayIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CyteviaPayIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CyteviaPayIP' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CyteviaPayIPColumn) = value
            End Set
        End Property

        Public Property CyteviaPayPort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CyteviaPayPortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CyteviaPayPort' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CyteviaPayPortColumn) = value
            End Set
        End Property

        Public Property CyteviaPayCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.CyteviaPayCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CyteviaPayCertificado' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.CyteviaPayCertificadoColumn) = value
            End Set
        End Property

        Public Property UsuarioEcopaynetWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.UsuarioEcopaynetWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsuarioEcopaynetWeb' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.UsuarioEcopaynetWebColumn) = value
            End Set
        End Property

        Public Property PasswordEcopaynetWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.PasswordEcopaynetWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordEcopaynetWeb' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.PasswordEcopaynetWebColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The two receipt getters return the stored Decimal as it is; no range or allowed value is
        ''' checked here or in the setters.
        ''' </summary>
        Public Property PaytefReciboEstablecimiento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.PaytefReciboEstablecimientoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaytefReciboEstablecimiento' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.PaytefReciboEstablecimientoColumn) = value
            End Set
        End Property

        Public Property PaytefReciboCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.PaytefReciboClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaytefReciboCliente' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.PaytefReciboClienteColumn) = value
            End Set
        End Property

        Public Property PaytefHTTP_NO_TarjetaEnDevolucion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPaylink.PaytefHTTP_NO_TarjetaEnDevolucionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaytefHTTP_NO_TarjetaEnDevolucion' in table 'Config_VisaPaylink' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPaylink.PaytefHTTP_NO_TarjetaEnDevolucionColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for the typed events of Config_VisaPaylinkDataTable. The row and the action
    ''' are fixed in the constructor and exposed read-only.
    ''' </summary>
    Public Class Config_VisaPaylinkRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_VisaPaylinkRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_VisaPaylinkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_VisaPaylinkRow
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

    Partial Public Class Config_VisaPayLink_HTTP_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_VisaPayLink_HTTP_LineasRow)

        ''' <summary>
        ''' Column fields of the table: InitClass creates them, and InitVars re-reads them by name
        ''' after a clone.
        ''' </summary>
        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnServidor As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTipoImpresion As Global.System.Data.DataColumn

        Private columnActivo As Global.System.Data.DataColumn

        Private columnSecretKey As Global.System.Data.DataColumn

        Private columnLogin As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnApikey As Global.System.Data.DataColumn

        Private columnReciboEstablecimientoTipoImp As Global.System.Data.DataColumn

        Private columnReciboClienteTipoImp As Global.System.Data.DataColumn

        ''' <summary>
        ''' ExpandedConfigJSON is one String column; nothing in this class parses or checks its
        ''' content.
        ''' </summary>
        Private columnExpandedConfigJSON As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set first; InitClass then builds the columns and the Linea-Terminal key
        ''' between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_VisaPayLink_HTTP_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same settings copy as in Config_VisaPaylinkDataTable: no columns or rows are taken over,
        ''' and the given table must belong to a set.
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property ServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidor
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property TipoImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoImpresion
            End Get
        End Property

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        Public ReadOnly Property SecretKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecretKey
            End Get
        End Property

        Public ReadOnly Property LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogin
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        Public ReadOnly Property ApikeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApikey
            End Get
        End Property

        Public ReadOnly Property ReciboEstablecimientoTipoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReciboEstablecimientoTipoImp
            End Get
        End Property

        Public ReadOnly Property ReciboClienteTipoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReciboClienteTipoImp
            End Get
        End Property

        Public ReadOnly Property ExpandedConfigJSONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpandedConfigJSON
            End Get
        End Property

        ''' <summary>
        ''' Counts rows marked Deleted as well, until AcceptChanges removes them.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_VisaPayLink_HTTP_LineasRow
            Get
                Return CType(Me.Rows(index),Config_VisaPayLink_HTTP_LineasRow)
            End Get
        End Property

        Public Event Config_VisaPayLink_HTTP_LineasRowChanging As Config_VisaPayLink_HTTP_LineasRowChangeEventHandler

        Public Event Config_VisaPayLink_HTTP_LineasRowChanged As Config_VisaPayLink_HTTP_LineasRowChangeEventHandler

        Public Event Config_VisaPayLink_HTTP_LineasRowDeleting As Config_VisaPayLink_HTTP_LineasRowChangeEventHandler

        Public Event Config_VisaPayLink_HTTP_LineasRowDeleted As Config_VisaPayLink_HTTP_LineasRowChangeEventHandler

        Public Overloads Sub AddConfig_VisaPayLink_HTTP_LineasRow(ByVal row As Config_VisaPayLink_HTTP_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' One value per column in column order: Terminal, Linea, Tipo and so on. A row passed
        ''' Terminal 5 and Linea 2 gets the key pair (Linea 2, Terminal 5). Rows.Add throws a
        ''' ConstraintException if that pair is already present.
        ''' </summary>
        Public Overloads Function AddConfig_VisaPayLink_HTTP_LineasRow(ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Tipo As Decimal, ByVal Servidor As String, ByVal Descripcion As String, ByVal TipoImpresion As Decimal, ByVal Activo As Boolean, ByVal SecretKey As String, ByVal Login As String, ByVal Password As String, ByVal Apikey As String, ByVal ReciboEstablecimientoTipoImp As Decimal, ByVal ReciboClienteTipoImp As Decimal, ByVal ExpandedConfigJSON As String) As Config_VisaPayLink_HTTP_LineasRow
            Dim rowConfig_VisaPayLink_HTTP_LineasRow As Config_VisaPayLink_HTTP_LineasRow = CType(Me.NewRow,Config_VisaPayLink_HTTP_LineasRow)
            ' This order is the InitClass column order, starting with Terminal and then Linea; a
            ' change to the column order in InitClass needs the same change here.
            Dim columnValuesArray() As Object = New Object() {Terminal, Linea, Tipo, Servidor, Descripcion, TipoImpresion, Activo, SecretKey, Login, Password, Apikey, ReciboEstablecimientoTipoImp, ReciboClienteTipoImp, ExpandedConfigJSON}
            rowConfig_VisaPayLink_HTTP_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_VisaPayLink_HTTP_LineasRow)
            Return rowConfig_VisaPayLink_HTTP_LineasRow
        End Function

        Public Function FindByLineaTerminal(ByVal Linea As Decimal, ByVal Terminal As Decimal) As Config_VisaPayLink_HTTP_LineasRow
            Return CType(Me.Rows.Find(New Object() {Linea, Terminal}),Config_VisaPayLink_HTTP_LineasRow)
        End Function

        ''' <summary>
        ''' InitVars rebinds the column fields to the copy's columns by name, so rows of the copy
        ''' read the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_VisaPayLink_HTTP_LineasDataTable = CType(MyBase.Clone,Config_VisaPayLink_HTTP_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_VisaPayLink_HTTP_LineasDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name. The base collection returns Nothing for an absent name, so
        ''' a copy without a column leaves that field Nothing, and the matching row property fails
        ''' on use. The names here must stay equal to those given in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnServidor = MyBase.Columns("Servidor")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipoImpresion = MyBase.Columns("TipoImpresion")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnSecretKey = MyBase.Columns("SecretKey")
            Me.columnLogin = MyBase.Columns("Login")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnApikey = MyBase.Columns("Apikey")
            Me.columnReciboEstablecimientoTipoImp = MyBase.Columns("ReciboEstablecimientoTipoImp")
            Me.columnReciboClienteTipoImp = MyBase.Columns("ReciboClienteTipoImp")
            Me.columnExpandedConfigJSON = MyBase.Columns("ExpandedConfigJSON")
        End Sub

        ''' <summary>
        ''' Columns are created in this order with MappingType.Element, so each is written as a
        ''' child element in the table's XML. Only Linea and Terminal get rules; every other column
        ''' accepts DBNull and has no default.
        ''' </summary>
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnServidor = New Global.System.Data.DataColumn("Servidor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServidor)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTipoImpresion = New Global.System.Data.DataColumn("TipoImpresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoImpresion)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnSecretKey = New Global.System.Data.DataColumn("SecretKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecretKey)
            Me.columnLogin = New Global.System.Data.DataColumn("Login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogin)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnApikey = New Global.System.Data.DataColumn("Apikey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApikey)
            Me.columnReciboEstablecimientoTipoImp = New Global.System.Data.DataColumn("ReciboEstablecimientoTipoImp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReciboEstablecimientoTipoImp)
            Me.columnReciboClienteTipoImp = New Global.System.Data.DataColumn("ReciboClienteTipoImp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReciboClienteTipoImp)
            Me.columnExpandedConfigJSON = New Global.System.Data.DataColumn("ExpandedConfigJSON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpandedConfigJSON)
            ' The unique constraint is created with isPrimaryKey True, so Linea and Terminal
            ' become the table's primary key in this column order, which is the order Rows.Find
            ' and FindByLineaTerminal use.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnTerminal}, true))
            ' The key already forbids nulls, and these lines state it on the columns too; a new
            ' row must have both set before Rows.Add accepts it.
            Me.columnLinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The row comes from NewRowFromBuilder and stays detached, with all columns DBNull, until
        ''' it is added.
        ''' </summary>
        Public Function NewConfig_VisaPayLink_HTTP_LineasRow() As Config_VisaPayLink_HTTP_LineasRow
            Return CType(Me.NewRow,Config_VisaPayLink_HTTP_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_VisaPayLink_HTTP_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_VisaPayLink_HTTP_LineasRow)
        End Function

        ''' <summary>
        ''' The base method runs first, so handlers of the untyped RowChanged event see the change
        ''' before handlers of the typed one; the typed event gets the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_VisaPayLink_HTTP_LineasRowChanged(Me, New Config_VisaPayLink_HTTP_LineasRowChangeEvent(CType(e.Row,Config_VisaPayLink_HTTP_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Changing fires before a change is committed. An exception thrown by a handler propagates
        ''' out of the add or assignment that caused it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_VisaPayLink_HTTP_LineasRowChanging(Me, New Config_VisaPayLink_HTTP_LineasRowChangeEvent(CType(e.Row,Config_VisaPayLink_HTTP_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleted fires after Delete has marked the row; the row object is passed on even though
        ''' reading its current values then fails.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_VisaPayLink_HTTP_LineasRowDeleted(Me, New Config_VisaPayLink_HTTP_LineasRowChangeEvent(CType(e.Row,Config_VisaPayLink_HTTP_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting fires before the row is marked; as with Changing, an exception from a handler
        ''' propagates out of the Delete call.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_VisaPayLink_HTTP_LineasRowDeleting(Me, New Config_VisaPayLink_HTTP_LineasRowChangeEvent(CType(e.Row,Config_VisaPayLink_HTTP_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so a
        ''' later update through an adapter does not see it as a deletion; row.Delete() marks it
        ''' instead.
        ''' </summary>
        Public Sub RemoveConfig_VisaPayLink_HTTP_LineasRow(ByVal row As Config_VisaPayLink_HTTP_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_VisaPayLink_HTTP_LineasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The typed table, cached once per row to reach the column objects without a lookup by
        ''' name.
        ''' </summary>
        Private tableConfig_VisaPayLink_HTTP_Lineas As Config_VisaPayLink_HTTP_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_VisaPayLink_HTTP_Lineas = CType(Me.Table,Config_VisaPayLink_HTTP_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Terminal cannot be DBNull once the row is in the table, so this getter throws only on a
        ''' new row whose Terminal was not yet set; Linea below behaves the same.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo, TipoImpresion and the two receipt TipoImp columns are Decimals that may be DBNull.
        ''' Their getters throw then, so check IsNull with the matching ...Column property before
        ''' reading.
        ''' </summary>
        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.TipoColumn) = value
            End Set
        End Property

        Public Property Servidor() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.ServidorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Servidor' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.ServidorColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion may be DBNull; call IsDescripcionNull below first to avoid the
        ''' StrongTypingException.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property TipoImpresion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.TipoImpresionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoImpresion' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.TipoImpresionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Activo accepts DBNull, and a null flag throws on read instead of reading as False.
        ''' </summary>
        Public Property Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.ActivoColumn) = value
            End Set
        End Property

        Public Property SecretKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.SecretKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecretKey' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.SecretKeyColumn) = value
            End Set
        End Property

        Public Property Login() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.LoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Login' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.LoginColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.PasswordColumn) = value
            End Set
        End Property

        Public Property Apikey() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.ApikeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apikey' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.ApikeyColumn) = value
            End Set
        End Property

        Public Property ReciboEstablecimientoTipoImp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.ReciboEstablecimientoTipoImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReciboEstablecimientoTipoImp' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.ReciboEstablecimientoTipoImpColumn) = value
            End Set
        End Property

        Public Property ReciboClienteTipoImp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.ReciboClienteTipoImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReciboClienteTipoImp' in table 'Config_VisaPayLink_HTTP_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_VisaPayLink_HTTP_Lineas.ReciboClienteTipoImpColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns False for any row already in the table, because Terminal disallows DBNull there.
        ''' It can return True only for a row from NewConfig_VisaPayLink_HTTP_LineasRow before
        ''' Terminal is set.
        ''' </summary>
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_VisaPayLink_HTTP_Lineas.TerminalColumn)
        End Function

        ''' <summary>
        ''' The test to run before reading Descripcion, the only other column of this row class with
        ''' an Is...Null check.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_VisaPayLink_HTTP_Lineas.DescripcionColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event argument for the typed events of this table: the row and action are set once in the
    ''' constructor and read back through read-only properties.
    ''' </summary>
    Public Class Config_VisaPayLink_HTTP_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_VisaPayLink_HTTP_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_VisaPayLink_HTTP_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_VisaPayLink_HTTP_LineasRow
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

    Partial Public Class Config_Visa_PinPad_SublineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_Visa_PinPad_SublineasRow)

        ''' <summary>
        ''' Column fields of the table: InitClass creates them, and InitVars re-reads them by name
        ''' after a clone.
        ''' </summary>
        Private columnTerminal As Global.System.Data.DataColumn

        ''' <summary>
        ''' LineaConfig is the middle column of the three-part key; no relation in this set ties it
        ''' to another table, so any link to other rows is left to callers.
        ''' </summary>
        Private columnLineaConfig As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnIdPinPad As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUsable As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set first; InitClass then builds the columns and the three-column key
        ''' between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Visa_PinPad_Sublineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same settings copy as the other tables: no columns or rows are copied, and the given
        ''' table must belong to a set.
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property LineaConfigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaConfig
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property IdPinPadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPinPad
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsable
            End Get
        End Property

        ''' <summary>
        ''' Counts rows marked Deleted as well, until AcceptChanges removes them.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_Visa_PinPad_SublineasRow
            Get
                Return CType(Me.Rows(index),Config_Visa_PinPad_SublineasRow)
            End Get
        End Property

        Public Event Config_Visa_PinPad_SublineasRowChanging As Config_Visa_PinPad_SublineasRowChangeEventHandler

        Public Event Config_Visa_PinPad_SublineasRowChanged As Config_Visa_PinPad_SublineasRowChangeEventHandler

        Public Event Config_Visa_PinPad_SublineasRowDeleting As Config_Visa_PinPad_SublineasRowChangeEventHandler

        Public Event Config_Visa_PinPad_SublineasRowDeleted As Config_Visa_PinPad_SublineasRowChangeEventHandler

        Public Overloads Sub AddConfig_Visa_PinPad_SublineasRow(ByVal row As Config_Visa_PinPad_SublineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Parameters come in column order: Terminal, LineaConfig, Linea, then IdPinPad,
        ''' Descripcion and Usable. ItemArray assigns them by that position.
        ''' </summary>
        Public Overloads Function AddConfig_Visa_PinPad_SublineasRow(ByVal Terminal As Decimal, ByVal LineaConfig As Decimal, ByVal Linea As Decimal, ByVal IdPinPad As String, ByVal Descripcion As String, ByVal Usable As Boolean) As Config_Visa_PinPad_SublineasRow
            Dim rowConfig_Visa_PinPad_SublineasRow As Config_Visa_PinPad_SublineasRow = CType(Me.NewRow,Config_Visa_PinPad_SublineasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, LineaConfig, Linea, IdPinPad, Descripcion, Usable}
            rowConfig_Visa_PinPad_SublineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_Visa_PinPad_SublineasRow)
            Return rowConfig_Visa_PinPad_SublineasRow
        End Function

        ''' <summary>
        ''' Find takes the key in the constraint's order, which reverses the Add order.
        ''' AddConfig_Visa_PinPad_SublineasRow(5, 2, 1, ...) stores Terminal 5, LineaConfig 2 and
        ''' Linea 1. FindByLineaLineaConfigTerminal(1, 2, 5) finds it, while (5, 2, 1) looks for
        ''' another row. It returns Nothing when nothing matches.
        ''' </summary>
        Public Function FindByLineaLineaConfigTerminal(ByVal Linea As Decimal, ByVal LineaConfig As Decimal, ByVal Terminal As Decimal) As Config_Visa_PinPad_SublineasRow
            Return CType(Me.Rows.Find(New Object() {Linea, LineaConfig, Terminal}),Config_Visa_PinPad_SublineasRow)
        End Function

        ''' <summary>
        ''' InitVars rebinds the column fields to the copy's columns by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_Visa_PinPad_SublineasDataTable = CType(MyBase.Clone,Config_Visa_PinPad_SublineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_Visa_PinPad_SublineasDataTable()
        End Function

        ''' <summary>
        ''' Column lookups by name; an absent name leaves its field Nothing, and a row property
        ''' using that column then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLineaConfig = MyBase.Columns("LineaConfig")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnIdPinPad = MyBase.Columns("IdPinPad")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUsable = MyBase.Columns("Usable")
        End Sub

        ''' <summary>
        ''' Columns are created in this order with MappingType.Element. Only the three key columns
        ''' get rules; IdPinPad, Descripcion and Usable accept DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLineaConfig = New Global.System.Data.DataColumn("LineaConfig", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaConfig)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnIdPinPad = New Global.System.Data.DataColumn("IdPinPad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPinPad)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUsable = New Global.System.Data.DataColumn("Usable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsable)
            ' isPrimaryKey True makes Linea, LineaConfig and Terminal the primary key in this
            ' order, the order FindByLineaLineaConfigTerminal passes to Rows.Find. A second row
            ' with the same three values fails on Rows.Add.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnLineaConfig, Me.columnTerminal}, true))
            ' All three key columns must be set on a new row before Rows.Add accepts it.
            Me.columnLinea.AllowDBNull = false
            Me.columnLineaConfig.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The row is detached, with every column DBNull, until it is added.
        ''' </summary>
        Public Function NewConfig_Visa_PinPad_SublineasRow() As Config_Visa_PinPad_SublineasRow
            Return CType(Me.NewRow,Config_Visa_PinPad_SublineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_Visa_PinPad_SublineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_Visa_PinPad_SublineasRow)
        End Function

        ''' <summary>
        ''' The base method runs first, so handlers of the untyped event see the change before
        ''' handlers of the typed one.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_Visa_PinPad_SublineasRowChanged(Me, New Config_Visa_PinPad_SublineasRowChangeEvent(CType(e.Row,Config_Visa_PinPad_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception from a Changing handler propagates out of the add or assignment that raised
        ''' it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_Visa_PinPad_SublineasRowChanging(Me, New Config_Visa_PinPad_SublineasRowChangeEvent(CType(e.Row,Config_Visa_PinPad_SublineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_Visa_PinPad_SublineasRowDeleted(Me, New Config_Visa_PinPad_SublineasRowChangeEvent(CType(e.Row,Config_Visa_PinPad_SublineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_Visa_PinPad_SublineasRowDeleting(Me, New Config_Visa_PinPad_SublineasRowChangeEvent(CType(e.Row,Config_Visa_PinPad_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the table at once, without marking it Deleted, so an adapter update
        ''' does not send it as a deletion.
        ''' </summary>
        Public Sub RemoveConfig_Visa_PinPad_SublineasRow(ByVal row As Config_Visa_PinPad_SublineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_Visa_PinPad_SublineasRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Visa_PinPad_Sublineas As Config_Visa_PinPad_SublineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Visa_PinPad_Sublineas = CType(Me.Table,Config_Visa_PinPad_SublineasDataTable)
        End Sub

        ''' <summary>
        ''' Terminal and Linea cannot be DBNull once the row is in the table; their getters throw
        ''' only on a new row whose key was not yet set.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Visa_PinPad_Sublineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_Visa_PinPad_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Visa_PinPad_Sublineas.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Visa_PinPad_Sublineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Config_Visa_PinPad_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Visa_PinPad_Sublineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion may be DBNull; call IsDescripcionNull first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Visa_PinPad_Sublineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_Visa_PinPad_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Visa_PinPad_Sublineas.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Usable accepts DBNull, and a null flag throws on read rather than reading as False.
        ''' </summary>
        Public Property Usable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Visa_PinPad_Sublineas.UsableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usable' in table 'Config_Visa_PinPad_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Visa_PinPad_Sublineas.UsableColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns False for any row already in the table; it can be True only for a new row before
        ''' Terminal is set.
        ''' </summary>
        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Visa_PinPad_Sublineas.TerminalColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Visa_PinPad_Sublineas.DescripcionColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event argument for this table's typed events; the row and action are fixed in the
    ''' constructor.
    ''' </summary>
    Public Class Config_Visa_PinPad_SublineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_Visa_PinPad_SublineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_Visa_PinPad_SublineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_Visa_PinPad_SublineasRow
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
