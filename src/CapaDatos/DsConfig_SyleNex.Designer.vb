Option Strict Off
Option Explicit On

' Typed DataSet DsConfig_SyleNex: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfig_SyleNex
    Inherits Global.System.Data.DataSet

    Private tableConfig_SyleNex As Config_SyleNexDataTable
    Private tableConfig_SyleNex_Idiomas As Config_SyleNex_IdiomasDataTable
    Private tableConfig_SyleNex_Precios As Config_SyleNex_PreciosDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_SyleNex() As Config_SyleNexDataTable
        Get
            Return Me.tableConfig_SyleNex
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_SyleNex_Idiomas() As Config_SyleNex_IdiomasDataTable
        Get
            Return Me.tableConfig_SyleNex_Idiomas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_SyleNex_Precios() As Config_SyleNex_PreciosDataTable
        Get
            Return Me.tableConfig_SyleNex_Precios
        End Get
    End Property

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

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfig_SyleNex = CType(MyBase.Clone,DsConfig_SyleNex)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_SyleNex = CType(MyBase.Tables("Config_SyleNex"),Config_SyleNexDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_SyleNex) Is Nothing) Then
                Me.tableConfig_SyleNex.InitVars
            End If
        End If
        Me.tableConfig_SyleNex_Idiomas = CType(MyBase.Tables("Config_SyleNex_Idiomas"),Config_SyleNex_IdiomasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_SyleNex_Idiomas) Is Nothing) Then
                Me.tableConfig_SyleNex_Idiomas.InitVars
            End If
        End If
        Me.tableConfig_SyleNex_Precios = CType(MyBase.Tables("Config_SyleNex_Precios"),Config_SyleNex_PreciosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_SyleNex_Precios) Is Nothing) Then
                Me.tableConfig_SyleNex_Precios.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfig_SyleNex"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfig_SyleNex.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_SyleNex = New Config_SyleNexDataTable()
        MyBase.Tables.Add(Me.tableConfig_SyleNex)
        Me.tableConfig_SyleNex_Idiomas = New Config_SyleNex_IdiomasDataTable()
        MyBase.Tables.Add(Me.tableConfig_SyleNex_Idiomas)
        Me.tableConfig_SyleNex_Precios = New Config_SyleNex_PreciosDataTable()
        MyBase.Tables.Add(Me.tableConfig_SyleNex_Precios)
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_Config_SyleNex_Idiomas_Config_SyleNex", New Global.System.Data.DataColumn() {Me.tableConfig_SyleNex.PerfilColumn}, New Global.System.Data.DataColumn() {Me.tableConfig_SyleNex_Idiomas.PerfilColumn}, false))
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_Config_SyleNex_Precios_Config_SyleNex", New Global.System.Data.DataColumn() {Me.tableConfig_SyleNex.PerfilColumn}, New Global.System.Data.DataColumn() {Me.tableConfig_SyleNex_Precios.PerfilColumn}, false))
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_SyleNexRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_SyleNexRowChangeEvent)

    Partial Public Class Config_SyleNexDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_SyleNexRow)

        Private columnPerfil As Global.System.Data.DataColumn

        Private columnNombre_Establicimiento As Global.System.Data.DataColumn

        Private columnIP_Publica As Global.System.Data.DataColumn

        Private columnMostrarDesc_SelecIdioma As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnTerminal_Asociado As Global.System.Data.DataColumn

        Private columnTipo_Cierre As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnLongitud As Global.System.Data.DataColumn

        Private columnLatitud As Global.System.Data.DataColumn

        Private columnPuertoPublico As Global.System.Data.DataColumn

        Private columnLogin As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnLlamarAlCamarero As Global.System.Data.DataColumn

        Private columnPedirPagarPorSeparado As Global.System.Data.DataColumn

        Private columnImagenPortada As Global.System.Data.DataColumn

        Private columnRadioPermitido As Global.System.Data.DataColumn

        Private columnUrl_ConcidionesCompra As Global.System.Data.DataColumn

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnPermitirPagarPorPartes As Global.System.Data.DataColumn

        Private columnTipo_Funcionamiento As Global.System.Data.DataColumn

        Private columnActivarModoTest As Global.System.Data.DataColumn

        Private columnRazon_Social As Global.System.Data.DataColumn

        Private columnDireccion As Global.System.Data.DataColumn

        Private columnCodigo_Postal As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnProvincia As Global.System.Data.DataColumn

        Private columnNIF As Global.System.Data.DataColumn

        Private columnTelefono As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_SyleNex"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property Nombre_EstablicimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Establicimiento
            End Get
        End Property

        Public ReadOnly Property IP_PublicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Publica
            End Get
        End Property

        Public ReadOnly Property MostrarDesc_SelecIdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarDesc_SelecIdioma
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property Terminal_AsociadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Asociado
            End Get
        End Property

        Public ReadOnly Property Tipo_CierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Cierre
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property LongitudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLongitud
            End Get
        End Property

        Public ReadOnly Property LatitudColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatitud
            End Get
        End Property

        Public ReadOnly Property PuertoPublicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoPublico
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

        Public ReadOnly Property LlamarAlCamareroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLlamarAlCamarero
            End Get
        End Property

        Public ReadOnly Property PedirPagarPorSeparadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedirPagarPorSeparado
            End Get
        End Property

        Public ReadOnly Property ImagenPortadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImagenPortada
            End Get
        End Property

        Public ReadOnly Property RadioPermitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRadioPermitido
            End Get
        End Property

        Public ReadOnly Property Url_ConcidionesCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrl_ConcidionesCompra
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property PermitirPagarPorPartesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermitirPagarPorPartes
            End Get
        End Property

        Public ReadOnly Property Tipo_FuncionamientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Funcionamiento
            End Get
        End Property

        Public ReadOnly Property ActivarModoTestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivarModoTest
            End Get
        End Property

        Public ReadOnly Property Razon_SocialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRazon_Social
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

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

        Public ReadOnly Property NIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIF
            End Get
        End Property

        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_SyleNexRow
            Get
                Return CType(Me.Rows(index),Config_SyleNexRow)
            End Get
        End Property

        Public Event Config_SyleNexRowChanging As Config_SyleNexRowChangeEventHandler

        Public Event Config_SyleNexRowChanged As Config_SyleNexRowChangeEventHandler

        Public Event Config_SyleNexRowDeleting As Config_SyleNexRowChangeEventHandler

        Public Event Config_SyleNexRowDeleted As Config_SyleNexRowChangeEventHandler

        Public Overloads Sub AddConfig_SyleNexRow(ByVal row As Config_SyleNexRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_SyleNexRow(ByVal Perfil As Decimal, ByVal Nombre_Establicimiento As String, ByVal IP_Publica As String, ByVal MostrarDesc_SelecIdioma As Boolean, ByVal Empleado As Decimal, ByVal Terminal_Asociado As Decimal, ByVal Tipo_Cierre As Decimal, ByVal Descripcion As String, ByVal Longitud As Decimal, ByVal Latitud As Decimal, ByVal PuertoPublico As Decimal, ByVal Login As String, ByVal Password As String, ByVal LlamarAlCamarero As Boolean, ByVal PedirPagarPorSeparado As Boolean, ByVal ImagenPortada As String, ByVal RadioPermitido As Decimal, ByVal Url_ConcidionesCompra As String, ByVal Forma_Pago As Decimal, ByVal PermitirPagarPorPartes As Boolean, ByVal Tipo_Funcionamiento As Decimal, ByVal ActivarModoTest As Boolean, ByVal Razon_Social As String, ByVal Direccion As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal NIF As String, ByVal Telefono As String, ByVal Email As String) As Config_SyleNexRow
            Dim rowConfig_SyleNexRow As Config_SyleNexRow = CType(Me.NewRow,Config_SyleNexRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Nombre_Establicimiento, IP_Publica, MostrarDesc_SelecIdioma, Empleado, Terminal_Asociado, Tipo_Cierre, Descripcion, Longitud, Latitud, PuertoPublico, Login, Password, LlamarAlCamarero, PedirPagarPorSeparado, ImagenPortada, RadioPermitido, Url_ConcidionesCompra, Forma_Pago, PermitirPagarPorPartes, Tipo_Funcionamiento, ActivarModoTest, Razon_Social, Direccion, Codigo_Postal, Poblacion, Provincia, NIF, Telefono, Email}
            rowConfig_SyleNexRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_SyleNexRow)
            Return rowConfig_SyleNexRow
        End Function

        Public Function FindByPerfil(ByVal Perfil As Decimal) As Config_SyleNexRow
            Return CType(Me.Rows.Find(New Object() {Perfil}),Config_SyleNexRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_SyleNexDataTable = CType(MyBase.Clone,Config_SyleNexDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_SyleNexDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnNombre_Establicimiento = MyBase.Columns("Nombre_Establicimiento")
            Me.columnIP_Publica = MyBase.Columns("IP_Publica")
            Me.columnMostrarDesc_SelecIdioma = MyBase.Columns("MostrarDesc_SelecIdioma")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnTerminal_Asociado = MyBase.Columns("Terminal_Asociado")
            Me.columnTipo_Cierre = MyBase.Columns("Tipo_Cierre")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnLongitud = MyBase.Columns("Longitud")
            Me.columnLatitud = MyBase.Columns("Latitud")
            Me.columnPuertoPublico = MyBase.Columns("PuertoPublico")
            Me.columnLogin = MyBase.Columns("Login")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnLlamarAlCamarero = MyBase.Columns("LlamarAlCamarero")
            Me.columnPedirPagarPorSeparado = MyBase.Columns("PedirPagarPorSeparado")
            Me.columnImagenPortada = MyBase.Columns("ImagenPortada")
            Me.columnRadioPermitido = MyBase.Columns("RadioPermitido")
            Me.columnUrl_ConcidionesCompra = MyBase.Columns("Url_ConcidionesCompra")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnPermitirPagarPorPartes = MyBase.Columns("PermitirPagarPorPartes")
            Me.columnTipo_Funcionamiento = MyBase.Columns("Tipo_Funcionamiento")
            Me.columnActivarModoTest = MyBase.Columns("ActivarModoTest")
            Me.columnRazon_Social = MyBase.Columns("Razon_Social")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNIF = MyBase.Columns("NIF")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnEmail = MyBase.Columns("Email")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnNombre_Establicimiento = New Global.System.Data.DataColumn("Nombre_Establicimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Establicimiento)
            Me.columnIP_Publica = New Global.System.Data.DataColumn("IP_Publica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Publica)
            Me.columnMostrarDesc_SelecIdioma = New Global.System.Data.DataColumn("MostrarDesc_SelecIdioma", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarDesc_SelecIdioma)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnTerminal_Asociado = New Global.System.Data.DataColumn("Terminal_Asociado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Asociado)
            Me.columnTipo_Cierre = New Global.System.Data.DataColumn("Tipo_Cierre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Cierre)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnLongitud = New Global.System.Data.DataColumn("Longitud", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLongitud)
            Me.columnLatitud = New Global.System.Data.DataColumn("Latitud", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLatitud)
            Me.columnPuertoPublico = New Global.System.Data.DataColumn("PuertoPublico", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoPublico)
            Me.columnLogin = New Global.System.Data.DataColumn("Login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogin)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnLlamarAlCamarero = New Global.System.Data.DataColumn("LlamarAlCamarero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLlamarAlCamarero)
            Me.columnPedirPagarPorSeparado = New Global.System.Data.DataColumn("PedirPagarPorSeparado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedirPagarPorSeparado)
            Me.columnImagenPortada = New Global.System.Data.DataColumn("ImagenPortada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagenPortada)
            Me.columnRadioPermitido = New Global.System.Data.DataColumn("RadioPermitido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRadioPermitido)
            Me.columnUrl_ConcidionesCompra = New Global.System.Data.DataColumn("Url_ConcidionesCompra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrl_ConcidionesCompra)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnPermitirPagarPorPartes = New Global.System.Data.DataColumn("PermitirPagarPorPartes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermitirPagarPorPartes)
            Me.columnTipo_Funcionamiento = New Global.System.Data.DataColumn("Tipo_Funcionamiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Funcionamiento)
            Me.columnActivarModoTest = New Global.System.Data.DataColumn("ActivarModoTest", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarModoTest)
            Me.columnRazon_Social = New Global.System.Data.DataColumn("Razon_Social", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazon_Social)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnNIF = New Global.System.Data.DataColumn("NIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIF)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil}, true))
            Me.columnPerfil.AllowDBNull = false
        End Sub

        Public Function NewConfig_SyleNexRow() As Config_SyleNexRow
            Return CType(Me.NewRow,Config_SyleNexRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_SyleNexRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_SyleNexRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_SyleNexRowChanged(Me, New Config_SyleNexRowChangeEvent(CType(e.Row,Config_SyleNexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_SyleNexRowChanging(Me, New Config_SyleNexRowChangeEvent(CType(e.Row,Config_SyleNexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_SyleNexRowDeleted(Me, New Config_SyleNexRowChangeEvent(CType(e.Row,Config_SyleNexRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_SyleNexRowDeleting(Me, New Config_SyleNexRowChangeEvent(CType(e.Row,Config_SyleNexRow), e.Action))
        End Sub

        Public Sub RemoveConfig_SyleNexRow(ByVal row As Config_SyleNexRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_SyleNexRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_SyleNex As Config_SyleNexDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_SyleNex = CType(Me.Table,Config_SyleNexDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.PerfilColumn) = value
            End Set
        End Property

        Public Property Nombre_Establicimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.Nombre_EstablicimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Establicimiento' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.Nombre_EstablicimientoColumn) = value
            End Set
        End Property

        Public Property IP_Publica() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.IP_PublicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Publica' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.IP_PublicaColumn) = value
            End Set
        End Property

        Public Property MostrarDesc_SelecIdioma() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.MostrarDesc_SelecIdiomaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MostrarDesc_SelecIdioma' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.MostrarDesc_SelecIdiomaColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.EmpleadoColumn) = value
            End Set
        End Property

        Public Property Terminal_Asociado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.Terminal_AsociadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Asociado' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.Terminal_AsociadoColumn) = value
            End Set
        End Property

        Public Property Tipo_Cierre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.Tipo_CierreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Cierre' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.Tipo_CierreColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.DescripcionColumn) = value
            End Set
        End Property

        Public Property Longitud() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.LongitudColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Longitud' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.LongitudColumn) = value
            End Set
        End Property

        Public Property Latitud() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.LatitudColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Latitud' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.LatitudColumn) = value
            End Set
        End Property

        Public Property PuertoPublico() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.PuertoPublicoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoPublico' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.PuertoPublicoColumn) = value
            End Set
        End Property

        Public Property Login() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.LoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Login' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.LoginColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.PasswordColumn) = value
            End Set
        End Property

        Public Property LlamarAlCamarero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.LlamarAlCamareroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LlamarAlCamarero' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.LlamarAlCamareroColumn) = value
            End Set
        End Property

        Public Property PedirPagarPorSeparado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.PedirPagarPorSeparadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PedirPagarPorSeparado' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.PedirPagarPorSeparadoColumn) = value
            End Set
        End Property

        Public Property ImagenPortada() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.ImagenPortadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImagenPortada' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.ImagenPortadaColumn) = value
            End Set
        End Property

        Public Property RadioPermitido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.RadioPermitidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RadioPermitido' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.RadioPermitidoColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property PermitirPagarPorPartes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.PermitirPagarPorPartesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PermitirPagarPorPartes' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.PermitirPagarPorPartesColumn) = value
            End Set
        End Property

        Public Property Tipo_Funcionamiento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.Tipo_FuncionamientoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Funcionamiento' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.Tipo_FuncionamientoColumn) = value
            End Set
        End Property

        Public Property ActivarModoTest() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.ActivarModoTestColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivarModoTest' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.ActivarModoTestColumn) = value
            End Set
        End Property

        Public Property Razon_Social() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.Razon_SocialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Razon_Social' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.Razon_SocialColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.DireccionColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.PoblacionColumn) = value
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.ProvinciaColumn) = value
            End Set
        End Property

        Public Property NIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.NIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIF' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.NIFColumn) = value
            End Set
        End Property

        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.TelefonoColumn) = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Config_SyleNex' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex.EmailColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SyleNex.DescripcionColumn)
        End Function

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SyleNex.Forma_PagoColumn)
        End Function

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SyleNex.PoblacionColumn)
        End Function
    End Class

    Public Class Config_SyleNexRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_SyleNexRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_SyleNexRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_SyleNexRow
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
    Public Delegate Sub Config_SyleNex_IdiomasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_SyleNex_IdiomasRowChangeEvent)

    Partial Public Class Config_SyleNex_IdiomasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_SyleNex_IdiomasRow)
        Private columnPerfil As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCodigo_Idioma As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_SyleNex_Idiomas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Codigo_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Idioma
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_SyleNex_IdiomasRow
            Get
                Return CType(Me.Rows(index),Config_SyleNex_IdiomasRow)
            End Get
        End Property

        Public Event Config_SyleNex_IdiomasRowChanging As Config_SyleNex_IdiomasRowChangeEventHandler

        Public Event Config_SyleNex_IdiomasRowChanged As Config_SyleNex_IdiomasRowChangeEventHandler

        Public Event Config_SyleNex_IdiomasRowDeleting As Config_SyleNex_IdiomasRowChangeEventHandler

        Public Event Config_SyleNex_IdiomasRowDeleted As Config_SyleNex_IdiomasRowChangeEventHandler

        Public Overloads Sub AddConfig_SyleNex_IdiomasRow(ByVal row As Config_SyleNex_IdiomasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_SyleNex_IdiomasRow(ByVal Perfil As Decimal, ByVal Linea As Decimal, ByVal Codigo_Idioma As Decimal) As Config_SyleNex_IdiomasRow
            Dim rowConfig_SyleNex_IdiomasRow As Config_SyleNex_IdiomasRow = CType(Me.NewRow,Config_SyleNex_IdiomasRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Linea, Codigo_Idioma}
            rowConfig_SyleNex_IdiomasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_SyleNex_IdiomasRow)
            Return rowConfig_SyleNex_IdiomasRow
        End Function

        Public Function FindByPerfilLinea(ByVal Perfil As Decimal, ByVal Linea As Decimal) As Config_SyleNex_IdiomasRow
            Return CType(Me.Rows.Find(New Object() {Perfil, Linea}),Config_SyleNex_IdiomasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_SyleNex_IdiomasDataTable = CType(MyBase.Clone,Config_SyleNex_IdiomasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_SyleNex_IdiomasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Idioma = MyBase.Columns("Codigo_Idioma")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Idioma = New Global.System.Data.DataColumn("Codigo_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Idioma)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnLinea}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewConfig_SyleNex_IdiomasRow() As Config_SyleNex_IdiomasRow
            Return CType(Me.NewRow,Config_SyleNex_IdiomasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_SyleNex_IdiomasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_SyleNex_IdiomasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_SyleNex_IdiomasRowChanged(Me, New Config_SyleNex_IdiomasRowChangeEvent(CType(e.Row,Config_SyleNex_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_SyleNex_IdiomasRowChanging(Me, New Config_SyleNex_IdiomasRowChangeEvent(CType(e.Row,Config_SyleNex_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_SyleNex_IdiomasRowDeleted(Me, New Config_SyleNex_IdiomasRowChangeEvent(CType(e.Row,Config_SyleNex_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_SyleNex_IdiomasRowDeleting(Me, New Config_SyleNex_IdiomasRowChangeEvent(CType(e.Row,Config_SyleNex_IdiomasRow), e.Action))
        End Sub

        Public Sub RemoveConfig_SyleNex_IdiomasRow(ByVal row As Config_SyleNex_IdiomasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_SyleNex_IdiomasRow
        Inherits Global.System.Data.DataRow
        Private tableConfig_SyleNex_Idiomas As Config_SyleNex_IdiomasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_SyleNex_Idiomas = CType(Me.Table,Config_SyleNex_IdiomasDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex_Idiomas.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Config_SyleNex_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex_Idiomas.PerfilColumn) = value
            End Set
        End Property

        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SyleNex_Idiomas.PerfilColumn)
        End Function

        Public Sub SetPerfilNull()
            Me(Me.tableConfig_SyleNex_Idiomas.PerfilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex_Idiomas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Config_SyleNex_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex_Idiomas.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SyleNex_Idiomas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableConfig_SyleNex_Idiomas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Codigo_Idioma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex_Idiomas.Codigo_IdiomaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Idioma' in table 'Config_SyleNex_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex_Idiomas.Codigo_IdiomaColumn) = value
            End Set
        End Property

        Public Function IsCodigo_IdiomaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SyleNex_Idiomas.Codigo_IdiomaColumn)
        End Function

        Public Sub SetCodigo_IdiomaNull()
            Me(Me.tableConfig_SyleNex_Idiomas.Codigo_IdiomaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Config_SyleNex_IdiomasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Config_SyleNex_IdiomasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_SyleNex_IdiomasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_SyleNex_IdiomasRow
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

    Public Delegate Sub Config_SyleNex_PreciosRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_SyleNex_PreciosRowChangeEvent)

    Partial Public Class Config_SyleNex_PreciosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_SyleNex_PreciosRow)
        Private columnPerfil As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCodigo_Salon As Global.System.Data.DataColumn
        Private columnCodigo_PerfilPlus As Global.System.Data.DataColumn
        Private columnTipo_Precio As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_SyleNex_Precios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Codigo_SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Salon
            End Get
        End Property

        Public ReadOnly Property Codigo_PerfilPlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_PerfilPlus
            End Get
        End Property

        Public ReadOnly Property Tipo_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_SyleNex_PreciosRow
            Get
                Return CType(Me.Rows(index),Config_SyleNex_PreciosRow)
            End Get
        End Property

        Public Event Config_SyleNex_PreciosRowChanging As Config_SyleNex_PreciosRowChangeEventHandler

        Public Event Config_SyleNex_PreciosRowChanged As Config_SyleNex_PreciosRowChangeEventHandler

        Public Event Config_SyleNex_PreciosRowDeleting As Config_SyleNex_PreciosRowChangeEventHandler

        Public Event Config_SyleNex_PreciosRowDeleted As Config_SyleNex_PreciosRowChangeEventHandler

        Public Overloads Sub AddConfig_SyleNex_PreciosRow(ByVal row As Config_SyleNex_PreciosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_SyleNex_PreciosRow(ByVal Perfil As Decimal, ByVal Linea As Decimal, ByVal Codigo_Salon As Decimal, ByVal Codigo_PerfilPlus As Decimal, ByVal Tipo_Precio As Decimal) As Config_SyleNex_PreciosRow
            Dim rowConfig_SyleNex_PreciosRow As Config_SyleNex_PreciosRow = CType(Me.NewRow,Config_SyleNex_PreciosRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Linea, Codigo_Salon, Codigo_PerfilPlus, Tipo_Precio}
            rowConfig_SyleNex_PreciosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_SyleNex_PreciosRow)
            Return rowConfig_SyleNex_PreciosRow
        End Function

        Public Function FindByPerfilLinea(ByVal Perfil As Decimal, ByVal Linea As Decimal) As Config_SyleNex_PreciosRow
            Return CType(Me.Rows.Find(New Object() {Perfil, Linea}),Config_SyleNex_PreciosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_SyleNex_PreciosDataTable = CType(MyBase.Clone,Config_SyleNex_PreciosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_SyleNex_PreciosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Salon = MyBase.Columns("Codigo_Salon")
            Me.columnCodigo_PerfilPlus = MyBase.Columns("Codigo_PerfilPlus")
            Me.columnTipo_Precio = MyBase.Columns("Tipo_Precio")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Salon = New Global.System.Data.DataColumn("Codigo_Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Salon)
            Me.columnCodigo_PerfilPlus = New Global.System.Data.DataColumn("Codigo_PerfilPlus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_PerfilPlus)
            Me.columnTipo_Precio = New Global.System.Data.DataColumn("Tipo_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnLinea}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewConfig_SyleNex_PreciosRow() As Config_SyleNex_PreciosRow
            Return CType(Me.NewRow,Config_SyleNex_PreciosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_SyleNex_PreciosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_SyleNex_PreciosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_SyleNex_PreciosRowChanged(Me, New Config_SyleNex_PreciosRowChangeEvent(CType(e.Row,Config_SyleNex_PreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_SyleNex_PreciosRowChanging(Me, New Config_SyleNex_PreciosRowChangeEvent(CType(e.Row,Config_SyleNex_PreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_SyleNex_PreciosRowDeleted(Me, New Config_SyleNex_PreciosRowChangeEvent(CType(e.Row,Config_SyleNex_PreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_SyleNex_PreciosRowDeleting(Me, New Config_SyleNex_PreciosRowChangeEvent(CType(e.Row,Config_SyleNex_PreciosRow), e.Action))
        End Sub

        Public Sub RemoveConfig_SyleNex_PreciosRow(ByVal row As Config_SyleNex_PreciosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_SyleNex_PreciosRow
        Inherits Global.System.Data.DataRow
        Private tableConfig_SyleNex_Precios As Config_SyleNex_PreciosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_SyleNex_Precios = CType(Me.Table,Config_SyleNex_PreciosDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex_Precios.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Config_SyleNex_Precios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex_Precios.PerfilColumn) = value
            End Set
        End Property

        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SyleNex_Precios.PerfilColumn)
        End Function

        Public Sub SetPerfilNull()
            Me(Me.tableConfig_SyleNex_Precios.PerfilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex_Precios.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Config_SyleNex_Precios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex_Precios.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SyleNex_Precios.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableConfig_SyleNex_Precios.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Codigo_Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex_Precios.Codigo_SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Salon' in table 'Config_SyleNex_Precios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex_Precios.Codigo_SalonColumn) = value
            End Set
        End Property

        Public Function IsCodigo_SalonNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SyleNex_Precios.Codigo_SalonColumn)
        End Function

        Public Sub SetCodigo_SalonNull()
            Me(Me.tableConfig_SyleNex_Precios.Codigo_SalonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Codigo_PerfilPlus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex_Precios.Codigo_PerfilPlusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_PerfilPlus' in table 'Config_SyleNex_Precios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex_Precios.Codigo_PerfilPlusColumn) = value
            End Set
        End Property

        Public Function IsCodigo_PerfilPlusNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SyleNex_Precios.Codigo_PerfilPlusColumn)
        End Function

        Public Sub SetCodigo_PerfilPlusNull()
            Me(Me.tableConfig_SyleNex_Precios.Codigo_PerfilPlusColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Tipo_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SyleNex_Precios.Tipo_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'Config_SyleNex_Precios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SyleNex_Precios.Tipo_PrecioColumn) = value
            End Set
        End Property

        Public Function IsTipo_PrecioNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SyleNex_Precios.Tipo_PrecioColumn)
        End Function

        Public Sub SetTipo_PrecioNull()
            Me(Me.tableConfig_SyleNex_Precios.Tipo_PrecioColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Config_SyleNex_PreciosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Config_SyleNex_PreciosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_SyleNex_PreciosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_SyleNex_PreciosRow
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
