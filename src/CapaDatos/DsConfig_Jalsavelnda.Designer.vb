Option Strict Off
Option Explicit On

' Typed DataSet DsConfig_Jalsavelnda: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfig_Jalsavelnda
    Inherits Global.System.Data.DataSet

    Private tableConfig_Jalsavelnda As Config_JalsavelndaDataTable

    Private tableVistaJalsavelndaInfoURL As VistaJalsavelndaInfoURLDataTable

    Private tableConfig_Jalsavelnda_Precios As Config_Jalsavelnda_PreciosDataTable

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
    Public ReadOnly Property Config_Jalsavelnda() As Config_JalsavelndaDataTable
        Get
            Return Me.tableConfig_Jalsavelnda
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaJalsavelndaInfoURL() As VistaJalsavelndaInfoURLDataTable
        Get
            Return Me.tableVistaJalsavelndaInfoURL
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_Jalsavelnda_Precios() As Config_Jalsavelnda_PreciosDataTable
        Get
            Return Me.tableConfig_Jalsavelnda_Precios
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
        Dim cln As DsConfig_Jalsavelnda = CType(MyBase.Clone,DsConfig_Jalsavelnda)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Jalsavelnda = CType(MyBase.Tables("Config_Jalsavelnda"),Config_JalsavelndaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Jalsavelnda) Is Nothing) Then
                Me.tableConfig_Jalsavelnda.InitVars
            End If
        End If
        Me.tableVistaJalsavelndaInfoURL = CType(MyBase.Tables("VistaJalsavelndaInfoURL"),VistaJalsavelndaInfoURLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaJalsavelndaInfoURL) Is Nothing) Then
                Me.tableVistaJalsavelndaInfoURL.InitVars
            End If
        End If
        Me.tableConfig_Jalsavelnda_Precios = CType(MyBase.Tables("Config_Jalsavelnda_Precios"),Config_Jalsavelnda_PreciosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Jalsavelnda_Precios) Is Nothing) Then
                Me.tableConfig_Jalsavelnda_Precios.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfig_Jalsavelnda"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfig_Jalsavelnda.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Jalsavelnda = New Config_JalsavelndaDataTable()
        MyBase.Tables.Add(Me.tableConfig_Jalsavelnda)
        Me.tableConfig_Jalsavelnda_Precios = New Config_Jalsavelnda_PreciosDataTable()
        MyBase.Tables.Add(Me.tableConfig_Jalsavelnda_Precios)
        Me.tableVistaJalsavelndaInfoURL = New VistaJalsavelndaInfoURLDataTable()
        MyBase.Tables.Add(Me.tableVistaJalsavelndaInfoURL)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_Jalsavelnda_PreciosRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_Jalsavelnda_PreciosRowChangeEvent)
    Partial Public Class Config_Jalsavelnda_PreciosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_Jalsavelnda_PreciosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Jalsavelnda_Precios"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_Jalsavelnda_PreciosRow
            Get
                Return CType(Me.Rows(index),Config_Jalsavelnda_PreciosRow)
            End Get
        End Property

        Public Event Config_Jalsavelnda_PreciosRowChanging As Config_Jalsavelnda_PreciosRowChangeEventHandler

        Public Event Config_Jalsavelnda_PreciosRowChanged As Config_Jalsavelnda_PreciosRowChangeEventHandler

        Public Event Config_Jalsavelnda_PreciosRowDeleting As Config_Jalsavelnda_PreciosRowChangeEventHandler

        Public Event Config_Jalsavelnda_PreciosRowDeleted As Config_Jalsavelnda_PreciosRowChangeEventHandler

        Public Overloads Sub AddConfig_Jalsavelnda_PreciosRow(ByVal row As Config_Jalsavelnda_PreciosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_Jalsavelnda_PreciosDataTable = CType(MyBase.Clone,Config_Jalsavelnda_PreciosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_Jalsavelnda_PreciosDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewConfig_Jalsavelnda_PreciosRow() As Config_Jalsavelnda_PreciosRow
            Return CType(Me.NewRow,Config_Jalsavelnda_PreciosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_Jalsavelnda_PreciosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_Jalsavelnda_PreciosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_Jalsavelnda_PreciosRowChanged(Me, New Config_Jalsavelnda_PreciosRowChangeEvent(CType(e.Row,Config_Jalsavelnda_PreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_Jalsavelnda_PreciosRowChanging(Me, New Config_Jalsavelnda_PreciosRowChangeEvent(CType(e.Row,Config_Jalsavelnda_PreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_Jalsavelnda_PreciosRowDeleted(Me, New Config_Jalsavelnda_PreciosRowChangeEvent(CType(e.Row,Config_Jalsavelnda_PreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_Jalsavelnda_PreciosRowDeleting(Me, New Config_Jalsavelnda_PreciosRowChangeEvent(CType(e.Row,Config_Jalsavelnda_PreciosRow), e.Action))
        End Sub

        Public Sub RemoveConfig_Jalsavelnda_PreciosRow(ByVal row As Config_Jalsavelnda_PreciosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_Jalsavelnda_PreciosRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Jalsavelnda_Precios As Config_Jalsavelnda_PreciosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Jalsavelnda_Precios = CType(Me.Table,Config_Jalsavelnda_PreciosDataTable)
        End Sub
    End Class

    Public Class Config_Jalsavelnda_PreciosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_Jalsavelnda_PreciosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_Jalsavelnda_PreciosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_Jalsavelnda_PreciosRow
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

    Public Delegate Sub Config_JalsavelndaRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_JalsavelndaRowChangeEvent)

    Partial Public Class Config_JalsavelndaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_JalsavelndaRow)

        Private columnPerfil As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnNum_Perfil As Global.System.Data.DataColumn

        Private columnTipo_Precio As Global.System.Data.DataColumn

        Private columnNombre_Establecimiento As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnMostrarDesc_SelecIdioma As Global.System.Data.DataColumn

        Private columnTiempoParaCancelarComanda As Global.System.Data.DataColumn

        Private columnVersion_Demo As Global.System.Data.DataColumn

        Private columnPuerto_Comunicaciones As Global.System.Data.DataColumn

        Private columnPuerto_Servidor_Web As Global.System.Data.DataColumn

        Private columnIP_Entrada As Global.System.Data.DataColumn

        Private columnLimite_Conexiones As Global.System.Data.DataColumn

        Private columnTerminal_Asociado As Global.System.Data.DataColumn

        Private columnTipo_Cierre As Global.System.Data.DataColumn

        Private columnIP_Servidor As Global.System.Data.DataColumn

        Private columnPreciosPorSalon As Global.System.Data.DataColumn

        Private columnMensajeComandaAceptada As Global.System.Data.DataColumn

        Private columnTiempoMaximoSesion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Jalsavelnda"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Num_PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Perfil
            End Get
        End Property

        Public ReadOnly Property Tipo_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio
            End Get
        End Property

        Public ReadOnly Property Nombre_EstablecimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Establecimiento
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property MostrarDesc_SelecIdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarDesc_SelecIdioma
            End Get
        End Property

        Public ReadOnly Property TiempoParaCancelarComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempoParaCancelarComanda
            End Get
        End Property

        Public ReadOnly Property Version_DemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion_Demo
            End Get
        End Property

        Public ReadOnly Property Puerto_ComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto_Comunicaciones
            End Get
        End Property

        Public ReadOnly Property Puerto_Servidor_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto_Servidor_Web
            End Get
        End Property

        Public ReadOnly Property IP_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Entrada
            End Get
        End Property

        Public ReadOnly Property Limite_ConexionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimite_Conexiones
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

        Public ReadOnly Property IP_ServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Servidor
            End Get
        End Property

        Public ReadOnly Property PreciosPorSalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreciosPorSalon
            End Get
        End Property

        Public ReadOnly Property MensajeComandaAceptadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMensajeComandaAceptada
            End Get
        End Property

        Public ReadOnly Property TiempoMaximoSesionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempoMaximoSesion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_JalsavelndaRow
            Get
                Return CType(Me.Rows(index),Config_JalsavelndaRow)
            End Get
        End Property

        Public Event Config_JalsavelndaRowChanging As Config_JalsavelndaRowChangeEventHandler

        Public Event Config_JalsavelndaRowChanged As Config_JalsavelndaRowChangeEventHandler

        Public Event Config_JalsavelndaRowDeleting As Config_JalsavelndaRowChangeEventHandler

        Public Event Config_JalsavelndaRowDeleted As Config_JalsavelndaRowChangeEventHandler

        Public Overloads Sub AddConfig_JalsavelndaRow(ByVal row As Config_JalsavelndaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_JalsavelndaRow(ByVal Perfil As Decimal, ByVal Descripcion As String, ByVal Num_Perfil As Decimal, ByVal Tipo_Precio As Decimal, ByVal Nombre_Establecimiento As String, ByVal Empleado As Decimal, ByVal MostrarDesc_SelecIdioma As Boolean, ByVal TiempoParaCancelarComanda As Date, ByVal Version_Demo As Boolean, ByVal Puerto_Comunicaciones As Decimal, ByVal Puerto_Servidor_Web As Decimal, ByVal IP_Entrada As String, ByVal Limite_Conexiones As Decimal, ByVal Terminal_Asociado As Decimal, ByVal Tipo_Cierre As Decimal, ByVal IP_Servidor As String, ByVal PreciosPorSalon As Boolean, ByVal MensajeComandaAceptada As Boolean, ByVal TiempoMaximoSesion As Date) As Config_JalsavelndaRow
            Dim rowConfig_JalsavelndaRow As Config_JalsavelndaRow = CType(Me.NewRow,Config_JalsavelndaRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Descripcion, Num_Perfil, Tipo_Precio, Nombre_Establecimiento, Empleado, MostrarDesc_SelecIdioma, TiempoParaCancelarComanda, Version_Demo, Puerto_Comunicaciones, Puerto_Servidor_Web, IP_Entrada, Limite_Conexiones, Terminal_Asociado, Tipo_Cierre, IP_Servidor, PreciosPorSalon, MensajeComandaAceptada, TiempoMaximoSesion}
            rowConfig_JalsavelndaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_JalsavelndaRow)
            Return rowConfig_JalsavelndaRow
        End Function

        Public Function FindByPerfil(ByVal Perfil As Decimal) As Config_JalsavelndaRow
            Return CType(Me.Rows.Find(New Object() {Perfil}),Config_JalsavelndaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_JalsavelndaDataTable = CType(MyBase.Clone,Config_JalsavelndaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_JalsavelndaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNum_Perfil = MyBase.Columns("Num_Perfil")
            Me.columnTipo_Precio = MyBase.Columns("Tipo_Precio")
            Me.columnNombre_Establecimiento = MyBase.Columns("Nombre_Establecimiento")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnMostrarDesc_SelecIdioma = MyBase.Columns("MostrarDesc_SelecIdioma")
            Me.columnTiempoParaCancelarComanda = MyBase.Columns("TiempoParaCancelarComanda")
            Me.columnVersion_Demo = MyBase.Columns("Version_Demo")
            Me.columnPuerto_Comunicaciones = MyBase.Columns("Puerto_Comunicaciones")
            Me.columnPuerto_Servidor_Web = MyBase.Columns("Puerto_Servidor_Web")
            Me.columnIP_Entrada = MyBase.Columns("IP_Entrada")
            Me.columnLimite_Conexiones = MyBase.Columns("Limite_Conexiones")
            Me.columnTerminal_Asociado = MyBase.Columns("Terminal_Asociado")
            Me.columnTipo_Cierre = MyBase.Columns("Tipo_Cierre")
            Me.columnIP_Servidor = MyBase.Columns("IP_Servidor")
            Me.columnPreciosPorSalon = MyBase.Columns("PreciosPorSalon")
            Me.columnMensajeComandaAceptada = MyBase.Columns("MensajeComandaAceptada")
            Me.columnTiempoMaximoSesion = MyBase.Columns("TiempoMaximoSesion")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNum_Perfil = New Global.System.Data.DataColumn("Num_Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Perfil)
            Me.columnTipo_Precio = New Global.System.Data.DataColumn("Tipo_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio)
            Me.columnNombre_Establecimiento = New Global.System.Data.DataColumn("Nombre_Establecimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Establecimiento)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnMostrarDesc_SelecIdioma = New Global.System.Data.DataColumn("MostrarDesc_SelecIdioma", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarDesc_SelecIdioma)
            Me.columnTiempoParaCancelarComanda = New Global.System.Data.DataColumn("TiempoParaCancelarComanda", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempoParaCancelarComanda)
            Me.columnVersion_Demo = New Global.System.Data.DataColumn("Version_Demo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion_Demo)
            Me.columnPuerto_Comunicaciones = New Global.System.Data.DataColumn("Puerto_Comunicaciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto_Comunicaciones)
            Me.columnPuerto_Servidor_Web = New Global.System.Data.DataColumn("Puerto_Servidor_Web", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto_Servidor_Web)
            Me.columnIP_Entrada = New Global.System.Data.DataColumn("IP_Entrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Entrada)
            Me.columnLimite_Conexiones = New Global.System.Data.DataColumn("Limite_Conexiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimite_Conexiones)
            Me.columnTerminal_Asociado = New Global.System.Data.DataColumn("Terminal_Asociado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Asociado)
            Me.columnTipo_Cierre = New Global.System.Data.DataColumn("Tipo_Cierre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Cierre)
            Me.columnIP_Servidor = New Global.System.Data.DataColumn("IP_Servidor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Servidor)
            Me.columnPreciosPorSalon = New Global.System.Data.DataColumn("PreciosPorSalon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreciosPorSalon)
            Me.columnMensajeComandaAceptada = New Global.System.Data.DataColumn("MensajeComandaAceptada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensajeComandaAceptada)
            Me.columnTiempoMaximoSesion = New Global.System.Data.DataColumn("TiempoMaximoSesion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempoMaximoSesion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil}, true))
            Me.columnPerfil.AllowDBNull = false
        End Sub

        Public Function NewConfig_JalsavelndaRow() As Config_JalsavelndaRow
            Return CType(Me.NewRow,Config_JalsavelndaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_JalsavelndaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_JalsavelndaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_JalsavelndaRowChanged(Me, New Config_JalsavelndaRowChangeEvent(CType(e.Row,Config_JalsavelndaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_JalsavelndaRowChanging(Me, New Config_JalsavelndaRowChangeEvent(CType(e.Row,Config_JalsavelndaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_JalsavelndaRowDeleted(Me, New Config_JalsavelndaRowChangeEvent(CType(e.Row,Config_JalsavelndaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_JalsavelndaRowDeleting(Me, New Config_JalsavelndaRowChangeEvent(CType(e.Row,Config_JalsavelndaRow), e.Action))
        End Sub

        Public Sub RemoveConfig_JalsavelndaRow(ByVal row As Config_JalsavelndaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_JalsavelndaRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Jalsavelnda As Config_JalsavelndaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Jalsavelnda = CType(Me.Table,Config_JalsavelndaDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.PerfilColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.DescripcionColumn) = value
            End Set
        End Property

        Public Property Num_Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.Num_PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Perfil' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.Num_PerfilColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.Tipo_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.Tipo_PrecioColumn) = value
            End Set
        End Property

        Public Property Nombre_Establecimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.Nombre_EstablecimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Establecimiento' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.Nombre_EstablecimientoColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.EmpleadoColumn) = value
            End Set
        End Property

        Public Property MostrarDesc_SelecIdioma() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.MostrarDesc_SelecIdiomaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MostrarDesc_SelecIdioma' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.MostrarDesc_SelecIdiomaColumn) = value
            End Set
        End Property

        Public Property TiempoParaCancelarComanda() As Date
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.TiempoParaCancelarComandaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TiempoParaCancelarComanda' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.TiempoParaCancelarComandaColumn) = value
            End Set
        End Property

        Public Property Version_Demo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.Version_DemoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Version_Demo' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.Version_DemoColumn) = value
            End Set
        End Property

        Public Property Puerto_Comunicaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.Puerto_ComunicacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto_Comunicaciones' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.Puerto_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Puerto_Servidor_Web() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.Puerto_Servidor_WebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto_Servidor_Web' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.Puerto_Servidor_WebColumn) = value
            End Set
        End Property

        Public Property Limite_Conexiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.Limite_ConexionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Limite_Conexiones' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.Limite_ConexionesColumn) = value
            End Set
        End Property

        Public Property Terminal_Asociado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.Terminal_AsociadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Asociado' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.Terminal_AsociadoColumn) = value
            End Set
        End Property

        Public Property Tipo_Cierre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.Tipo_CierreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Cierre' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.Tipo_CierreColumn) = value
            End Set
        End Property

        Public Property IP_Servidor() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.IP_ServidorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Servidor' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.IP_ServidorColumn) = value
            End Set
        End Property

        Public Property PreciosPorSalon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.PreciosPorSalonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreciosPorSalon' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.PreciosPorSalonColumn) = value
            End Set
        End Property

        Public Property MensajeComandaAceptada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.MensajeComandaAceptadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MensajeComandaAceptada' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.MensajeComandaAceptadaColumn) = value
            End Set
        End Property

        Public Property TiempoMaximoSesion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalsavelnda.TiempoMaximoSesionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TiempoMaximoSesion' in table 'Config_Jalsavelnda' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalsavelnda.TiempoMaximoSesionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Jalsavelnda.DescripcionColumn)
        End Function

        Public Function IsTipo_PrecioNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Jalsavelnda.Tipo_PrecioColumn)
        End Function
    End Class

    Public Class Config_JalsavelndaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_JalsavelndaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_JalsavelndaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_JalsavelndaRow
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
    Public Delegate Sub VistaJalsavelndaInfoURLRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaJalsavelndaInfoURLRowChangeEvent)

    Partial Public Class VistaJalsavelndaInfoURLDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaJalsavelndaInfoURLRow)
        Private columnPerfil As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnIp As Global.System.Data.DataColumn
        Private columnPuerto As Global.System.Data.DataColumn
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnLocal As Global.System.Data.DataColumn
        Private columnIdentificacion_Local_Jalsavelnda As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaJalsavelndaInfoURL"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property IpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIp
            End Get
        End Property

        Public ReadOnly Property PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocal
            End Get
        End Property

        Public ReadOnly Property Identificacion_Local_JalsavelndaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificacion_Local_Jalsavelnda
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaJalsavelndaInfoURLRow
            Get
                Return CType(Me.Rows(index),VistaJalsavelndaInfoURLRow)
            End Get
        End Property

        Public Event VistaJalsavelndaInfoURLRowChanging As VistaJalsavelndaInfoURLRowChangeEventHandler

        Public Event VistaJalsavelndaInfoURLRowChanged As VistaJalsavelndaInfoURLRowChangeEventHandler

        Public Event VistaJalsavelndaInfoURLRowDeleting As VistaJalsavelndaInfoURLRowChangeEventHandler

        Public Event VistaJalsavelndaInfoURLRowDeleted As VistaJalsavelndaInfoURLRowChangeEventHandler

        Public Overloads Sub AddVistaJalsavelndaInfoURLRow(ByVal row As VistaJalsavelndaInfoURLRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddVistaJalsavelndaInfoURLRow(ByVal Perfil As Decimal, ByVal Descripcion As String, ByVal Ip As String, ByVal Puerto As Decimal, ByVal Terminal As Decimal, ByVal Local As Decimal, ByVal Identificacion_Local_Jalsavelnda As String) As VistaJalsavelndaInfoURLRow
            Dim rowVistaJalsavelndaInfoURLRow As VistaJalsavelndaInfoURLRow = CType(Me.NewRow,VistaJalsavelndaInfoURLRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Descripcion, Ip, Puerto, Terminal, Local, Identificacion_Local_Jalsavelnda}
            rowVistaJalsavelndaInfoURLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaJalsavelndaInfoURLRow)
            Return rowVistaJalsavelndaInfoURLRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaJalsavelndaInfoURLDataTable = CType(MyBase.Clone,VistaJalsavelndaInfoURLDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaJalsavelndaInfoURLDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnIp = MyBase.Columns("Ip")
            Me.columnPuerto = MyBase.Columns("Puerto")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLocal = MyBase.Columns("Local")
            Me.columnIdentificacion_Local_Jalsavelnda = MyBase.Columns("Identificacion_Local_Jalsavelnda")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnIp = New Global.System.Data.DataColumn("Ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIp)
            Me.columnPuerto = New Global.System.Data.DataColumn("Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLocal = New Global.System.Data.DataColumn("Local", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocal)
            Me.columnIdentificacion_Local_Jalsavelnda = New Global.System.Data.DataColumn("Identificacion_Local_Jalsavelnda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificacion_Local_Jalsavelnda)
        End Sub

        Public Function NewVistaJalsavelndaInfoURLRow() As VistaJalsavelndaInfoURLRow
            Return CType(Me.NewRow,VistaJalsavelndaInfoURLRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaJalsavelndaInfoURLRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaJalsavelndaInfoURLRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaJalsavelndaInfoURLRowChanged(Me, New VistaJalsavelndaInfoURLRowChangeEvent(CType(e.Row,VistaJalsavelndaInfoURLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaJalsavelndaInfoURLRowChanging(Me, New VistaJalsavelndaInfoURLRowChangeEvent(CType(e.Row,VistaJalsavelndaInfoURLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaJalsavelndaInfoURLRowDeleted(Me, New VistaJalsavelndaInfoURLRowChangeEvent(CType(e.Row,VistaJalsavelndaInfoURLRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaJalsavelndaInfoURLRowDeleting(Me, New VistaJalsavelndaInfoURLRowChangeEvent(CType(e.Row,VistaJalsavelndaInfoURLRow), e.Action))
        End Sub

        Public Sub RemoveVistaJalsavelndaInfoURLRow(ByVal row As VistaJalsavelndaInfoURLRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaJalsavelndaInfoURLRow
        Inherits Global.System.Data.DataRow
        Private tableVistaJalsavelndaInfoURL As VistaJalsavelndaInfoURLDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaJalsavelndaInfoURL = CType(Me.Table,VistaJalsavelndaInfoURLDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaInfoURL.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'VistaJalsavelndaInfoURL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaInfoURL.PerfilColumn) = value
            End Set
        End Property

        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaInfoURL.PerfilColumn)
        End Function

        Public Sub SetPerfilNull()
            Me(Me.tableVistaJalsavelndaInfoURL.PerfilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaInfoURL.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaJalsavelndaInfoURL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaInfoURL.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaInfoURL.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableVistaJalsavelndaInfoURL.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaInfoURL.IpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ip' in table 'VistaJalsavelndaInfoURL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaInfoURL.IpColumn) = value
            End Set
        End Property

        Public Function IsIpNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaInfoURL.IpColumn)
        End Function

        Public Sub SetIpNull()
            Me(Me.tableVistaJalsavelndaInfoURL.IpColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Puerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaInfoURL.PuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto' in table 'VistaJalsavelndaInfoURL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaInfoURL.PuertoColumn) = value
            End Set
        End Property

        Public Function IsPuertoNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaInfoURL.PuertoColumn)
        End Function

        Public Sub SetPuertoNull()
            Me(Me.tableVistaJalsavelndaInfoURL.PuertoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaInfoURL.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'VistaJalsavelndaInfoURL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaInfoURL.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaInfoURL.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableVistaJalsavelndaInfoURL.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Local() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaInfoURL.LocalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Local' in table 'VistaJalsavelndaInfoURL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaInfoURL.LocalColumn) = value
            End Set
        End Property

        Public Function IsLocalNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaInfoURL.LocalColumn)
        End Function

        Public Sub SetLocalNull()
            Me(Me.tableVistaJalsavelndaInfoURL.LocalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Identificacion_Local_Jalsavelnda() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaJalsavelndaInfoURL.Identificacion_Local_JalsavelndaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Identificacion_Local_Jalsavelnda' in table 'VistaJalsavelndaInfoURL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaJalsavelndaInfoURL.Identificacion_Local_JalsavelndaColumn) = value
            End Set
        End Property

        Public Function IsIdentificacion_Local_JalsavelndaNull() As Boolean
            Return Me.IsNull(Me.tableVistaJalsavelndaInfoURL.Identificacion_Local_JalsavelndaColumn)
        End Function

        Public Sub SetIdentificacion_Local_JalsavelndaNull()
            Me(Me.tableVistaJalsavelndaInfoURL.Identificacion_Local_JalsavelndaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class VistaJalsavelndaInfoURLRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As VistaJalsavelndaInfoURLRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VistaJalsavelndaInfoURLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaJalsavelndaInfoURLRow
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
