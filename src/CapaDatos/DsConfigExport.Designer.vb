Option Strict Off
Option Explicit On

' Typed DataSet DsConfigExport: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigExport
    Inherits Global.System.Data.DataSet

    Private tableConfig_Export As Config_ExportDataTable

    Private tableDtArticulosDesglosados As DtArticulosDesglosadosDataTable
    Private tableConfig_Export_Lineas As Config_Export_LineasDataTable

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
    Public ReadOnly Property Config_Export() As Config_ExportDataTable
        Get
            Return Me.tableConfig_Export
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_Export_Lineas() As Config_Export_LineasDataTable
        Get
            Return Me.tableConfig_Export_Lineas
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

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtArticulosDesglosados() As DtArticulosDesglosadosDataTable
        Get
            Return Me.tableDtArticulosDesglosados
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigExport = CType(MyBase.Clone,DsConfigExport)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Export = CType(MyBase.Tables("Config_Export"),Config_ExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Export) Is Nothing) Then
                Me.tableConfig_Export.InitVars
            End If
        End If
        Me.tableDtArticulosDesglosados = CType(MyBase.Tables("DtArticulosDesglosados"),DtArticulosDesglosadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtArticulosDesglosados) Is Nothing) Then
                Me.tableDtArticulosDesglosados.InitVars
            End If
        End If
        Me.tableConfig_Export_Lineas = CType(MyBase.Tables("Config_Export_Lineas"),Config_Export_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Export_Lineas) Is Nothing) Then
                Me.tableConfig_Export_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigExport"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigExport.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Export = New Config_ExportDataTable()
        MyBase.Tables.Add(Me.tableConfig_Export)
        Me.tableDtArticulosDesglosados = New DtArticulosDesglosadosDataTable()
        MyBase.Tables.Add(Me.tableDtArticulosDesglosados)
        Me.tableConfig_Export_Lineas = New Config_Export_LineasDataTable()
        MyBase.Tables.Add(Me.tableConfig_Export_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_ExportRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_ExportRowChangeEvent)

    Public Delegate Sub DtArticulosDesglosadosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtArticulosDesglosadosRowChangeEvent)

    Partial Public Class Config_ExportDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_ExportRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTerm_ini As Global.System.Data.DataColumn

        Private columnTerm_fin As Global.System.Data.DataColumn

        Private columnPrefijo As Global.System.Data.DataColumn

        Private columnRuta As Global.System.Data.DataColumn

        Private columnTB As Global.System.Data.DataColumn

        Private columnTM As Global.System.Data.DataColumn

        Private columnFM As Global.System.Data.DataColumn

        Private columnFA As Global.System.Data.DataColumn

        Private columnFR As Global.System.Data.DataColumn

        Private columnAL As Global.System.Data.DataColumn

        Private columnOD11 As Global.System.Data.DataColumn

        Private columnOD12 As Global.System.Data.DataColumn

        Private columnOD13 As Global.System.Data.DataColumn

        Private columnOD14 As Global.System.Data.DataColumn

        Private columnOD15 As Global.System.Data.DataColumn

        Private columnTipoExport As Global.System.Data.DataColumn

        Private columnClientes As Global.System.Data.DataColumn

        Private columnClientesSDO As Global.System.Data.DataColumn

        Private columnArticulos As Global.System.Data.DataColumn

        Private columnAlbaranes_Compra As Global.System.Data.DataColumn

        Private columnFacturas_Compra As Global.System.Data.DataColumn

        Private columnProveedores As Global.System.Data.DataColumn

        Private columnDepartamentos As Global.System.Data.DataColumn

        Private columnFamilias As Global.System.Data.DataColumn

        Private columnSubfamilias As Global.System.Data.DataColumn

        Private columnCodigos_Alternativos As Global.System.Data.DataColumn

        Private columnOD16 As Global.System.Data.DataColumn

        Private columnOD17 As Global.System.Data.DataColumn

        Private columnOD18 As Global.System.Data.DataColumn

        Private columnOD19 As Global.System.Data.DataColumn

        Private columnOD20 As Global.System.Data.DataColumn

        Private columnPuntos As Global.System.Data.DataColumn

        Private columnCaracterSeparadorTXT As Global.System.Data.DataColumn

        Private columnAlbaranes_Venta As Global.System.Data.DataColumn

        Private columnFacturas_Venta As Global.System.Data.DataColumn

        Private columnIncluirSerie As Global.System.Data.DataColumn

        Private columnRegularizaciones As Global.System.Data.DataColumn

        Private columnSubLineas_Documentos As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Export"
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

        Public ReadOnly Property Term_iniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerm_ini
            End Get
        End Property

        Public ReadOnly Property Term_finColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerm_fin
            End Get
        End Property

        Public ReadOnly Property PrefijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrefijo
            End Get
        End Property

        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property

        Public ReadOnly Property TBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB
            End Get
        End Property

        Public ReadOnly Property TMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTM
            End Get
        End Property

        Public ReadOnly Property FMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFM
            End Get
        End Property

        Public ReadOnly Property FAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFA
            End Get
        End Property

        Public ReadOnly Property FRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFR
            End Get
        End Property

        Public ReadOnly Property ALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL
            End Get
        End Property

        Public ReadOnly Property OD11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOD11
            End Get
        End Property

        Public ReadOnly Property OD12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOD12
            End Get
        End Property

        Public ReadOnly Property OD13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOD13
            End Get
        End Property

        Public ReadOnly Property OD14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOD14
            End Get
        End Property

        Public ReadOnly Property OD15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOD15
            End Get
        End Property

        Public ReadOnly Property TipoExportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoExport
            End Get
        End Property

        Public ReadOnly Property ClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes
            End Get
        End Property

        Public ReadOnly Property ClientesSDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientesSDO
            End Get
        End Property

        Public ReadOnly Property ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulos
            End Get
        End Property

        Public ReadOnly Property Albaranes_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaranes_Compra
            End Get
        End Property

        Public ReadOnly Property Facturas_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturas_Compra
            End Get
        End Property

        Public ReadOnly Property ProveedoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedores
            End Get
        End Property

        Public ReadOnly Property DepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamentos
            End Get
        End Property

        Public ReadOnly Property FamiliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilias
            End Get
        End Property

        Public ReadOnly Property SubfamiliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubfamilias
            End Get
        End Property

        Public ReadOnly Property Codigos_AlternativosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigos_Alternativos
            End Get
        End Property

        Public ReadOnly Property OD16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOD16
            End Get
        End Property

        Public ReadOnly Property OD17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOD17
            End Get
        End Property

        Public ReadOnly Property OD18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOD18
            End Get
        End Property

        Public ReadOnly Property OD19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOD19
            End Get
        End Property

        Public ReadOnly Property OD20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOD20
            End Get
        End Property

        Public ReadOnly Property PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos
            End Get
        End Property

        Public ReadOnly Property CaracterSeparadorTXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaracterSeparadorTXT
            End Get
        End Property

        Public ReadOnly Property Albaranes_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaranes_Venta
            End Get
        End Property

        Public ReadOnly Property Facturas_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturas_Venta
            End Get
        End Property

        Public ReadOnly Property IncluirSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncluirSerie
            End Get
        End Property

        Public ReadOnly Property RegularizacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularizaciones
            End Get
        End Property

        Public ReadOnly Property SubLineas_DocumentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLineas_Documentos
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_ExportRow
            Get
                Return CType(Me.Rows(index),Config_ExportRow)
            End Get
        End Property

        Public Event Config_ExportRowChanging As Config_ExportRowChangeEventHandler

        Public Event Config_ExportRowChanged As Config_ExportRowChangeEventHandler

        Public Event Config_ExportRowDeleting As Config_ExportRowChangeEventHandler

        Public Event Config_ExportRowDeleted As Config_ExportRowChangeEventHandler

        Public Overloads Sub AddConfig_ExportRow(ByVal row As Config_ExportRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_ExportRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Term_ini As Decimal, ByVal Term_fin As Decimal, ByVal Prefijo As String, ByVal Ruta As String, ByVal TB As Boolean, ByVal TM As Boolean, ByVal FM As Boolean, ByVal FA As Boolean, ByVal FR As Boolean, ByVal AL As Boolean, ByVal OD11 As Boolean, ByVal OD12 As Boolean, ByVal OD13 As Boolean, ByVal OD14 As Boolean, ByVal OD15 As Boolean, ByVal TipoExport As Decimal, ByVal Clientes As Boolean, ByVal ClientesSDO As Boolean, ByVal Articulos As Boolean, ByVal Albaranes_Compra As Boolean, ByVal Facturas_Compra As Boolean, ByVal Proveedores As Boolean, ByVal Departamentos As Boolean, ByVal Familias As Boolean, ByVal Subfamilias As Boolean, ByVal Codigos_Alternativos As Boolean, ByVal OD16 As Boolean, ByVal OD17 As Boolean, ByVal OD18 As Boolean, ByVal OD19 As Boolean, ByVal OD20 As Boolean, ByVal Puntos As Boolean, ByVal CaracterSeparadorTXT As String, ByVal Albaranes_Venta As Boolean, ByVal Facturas_Venta As Boolean, ByVal IncluirSerie As Boolean, ByVal Regularizaciones As Boolean, ByVal SubLineas_Documentos As Boolean) As Config_ExportRow
            Dim rowConfig_ExportRow As Config_ExportRow = CType(Me.NewRow,Config_ExportRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Term_ini, Term_fin, Prefijo, Ruta, TB, TM, FM, FA, FR, AL, OD11, OD12, OD13, OD14, OD15, TipoExport, Clientes, ClientesSDO, Articulos, Albaranes_Compra, Facturas_Compra, Proveedores, Departamentos, Familias, Subfamilias, Codigos_Alternativos, OD16, OD17, OD18, OD19, OD20, Puntos, CaracterSeparadorTXT, Albaranes_Venta, Facturas_Venta, IncluirSerie, Regularizaciones, SubLineas_Documentos}
            rowConfig_ExportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_ExportRow)
            Return rowConfig_ExportRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_ExportRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_ExportRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_ExportDataTable = CType(MyBase.Clone,Config_ExportDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_ExportDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTerm_ini = MyBase.Columns("Term_ini")
            Me.columnTerm_fin = MyBase.Columns("Term_fin")
            Me.columnPrefijo = MyBase.Columns("Prefijo")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnTB = MyBase.Columns("TB")
            Me.columnTM = MyBase.Columns("TM")
            Me.columnFM = MyBase.Columns("FM")
            Me.columnFA = MyBase.Columns("FA")
            Me.columnFR = MyBase.Columns("FR")
            Me.columnAL = MyBase.Columns("AL")
            Me.columnOD11 = MyBase.Columns("OD11")
            Me.columnOD12 = MyBase.Columns("OD12")
            Me.columnOD13 = MyBase.Columns("OD13")
            Me.columnOD14 = MyBase.Columns("OD14")
            Me.columnOD15 = MyBase.Columns("OD15")
            Me.columnTipoExport = MyBase.Columns("TipoExport")
            Me.columnClientes = MyBase.Columns("Clientes")
            Me.columnClientesSDO = MyBase.Columns("ClientesSDO")
            Me.columnArticulos = MyBase.Columns("Articulos")
            Me.columnAlbaranes_Compra = MyBase.Columns("Albaranes_Compra")
            Me.columnFacturas_Compra = MyBase.Columns("Facturas_Compra")
            Me.columnProveedores = MyBase.Columns("Proveedores")
            Me.columnDepartamentos = MyBase.Columns("Departamentos")
            Me.columnFamilias = MyBase.Columns("Familias")
            Me.columnSubfamilias = MyBase.Columns("Subfamilias")
            Me.columnCodigos_Alternativos = MyBase.Columns("Codigos_Alternativos")
            Me.columnOD16 = MyBase.Columns("OD16")
            Me.columnOD17 = MyBase.Columns("OD17")
            Me.columnOD18 = MyBase.Columns("OD18")
            Me.columnOD19 = MyBase.Columns("OD19")
            Me.columnOD20 = MyBase.Columns("OD20")
            Me.columnPuntos = MyBase.Columns("Puntos")
            Me.columnCaracterSeparadorTXT = MyBase.Columns("CaracterSeparadorTXT")
            Me.columnAlbaranes_Venta = MyBase.Columns("Albaranes_Venta")
            Me.columnFacturas_Venta = MyBase.Columns("Facturas_Venta")
            Me.columnIncluirSerie = MyBase.Columns("IncluirSerie")
            Me.columnRegularizaciones = MyBase.Columns("Regularizaciones")
            Me.columnSubLineas_Documentos = MyBase.Columns("SubLineas_Documentos")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTerm_ini = New Global.System.Data.DataColumn("Term_ini", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm_ini)
            Me.columnTerm_fin = New Global.System.Data.DataColumn("Term_fin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm_fin)
            Me.columnPrefijo = New Global.System.Data.DataColumn("Prefijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrefijo)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnTB = New Global.System.Data.DataColumn("TB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB)
            Me.columnTM = New Global.System.Data.DataColumn("TM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTM)
            Me.columnFM = New Global.System.Data.DataColumn("FM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFM)
            Me.columnFA = New Global.System.Data.DataColumn("FA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFA)
            Me.columnFR = New Global.System.Data.DataColumn("FR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFR)
            Me.columnAL = New Global.System.Data.DataColumn("AL", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAL)
            Me.columnOD11 = New Global.System.Data.DataColumn("OD11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOD11)
            Me.columnOD12 = New Global.System.Data.DataColumn("OD12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOD12)
            Me.columnOD13 = New Global.System.Data.DataColumn("OD13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOD13)
            Me.columnOD14 = New Global.System.Data.DataColumn("OD14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOD14)
            Me.columnOD15 = New Global.System.Data.DataColumn("OD15", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOD15)
            Me.columnTipoExport = New Global.System.Data.DataColumn("TipoExport", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoExport)
            Me.columnClientes = New Global.System.Data.DataColumn("Clientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes)
            Me.columnClientesSDO = New Global.System.Data.DataColumn("ClientesSDO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientesSDO)
            Me.columnArticulos = New Global.System.Data.DataColumn("Articulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulos)
            Me.columnAlbaranes_Compra = New Global.System.Data.DataColumn("Albaranes_Compra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaranes_Compra)
            Me.columnFacturas_Compra = New Global.System.Data.DataColumn("Facturas_Compra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturas_Compra)
            Me.columnProveedores = New Global.System.Data.DataColumn("Proveedores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedores)
            Me.columnDepartamentos = New Global.System.Data.DataColumn("Departamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamentos)
            Me.columnFamilias = New Global.System.Data.DataColumn("Familias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilias)
            Me.columnSubfamilias = New Global.System.Data.DataColumn("Subfamilias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubfamilias)
            Me.columnCodigos_Alternativos = New Global.System.Data.DataColumn("Codigos_Alternativos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigos_Alternativos)
            Me.columnOD16 = New Global.System.Data.DataColumn("OD16", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOD16)
            Me.columnOD17 = New Global.System.Data.DataColumn("OD17", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOD17)
            Me.columnOD18 = New Global.System.Data.DataColumn("OD18", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOD18)
            Me.columnOD19 = New Global.System.Data.DataColumn("OD19", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOD19)
            Me.columnOD20 = New Global.System.Data.DataColumn("OD20", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOD20)
            Me.columnPuntos = New Global.System.Data.DataColumn("Puntos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos)
            Me.columnCaracterSeparadorTXT = New Global.System.Data.DataColumn("CaracterSeparadorTXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaracterSeparadorTXT)
            Me.columnAlbaranes_Venta = New Global.System.Data.DataColumn("Albaranes_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaranes_Venta)
            Me.columnFacturas_Venta = New Global.System.Data.DataColumn("Facturas_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturas_Venta)
            Me.columnIncluirSerie = New Global.System.Data.DataColumn("IncluirSerie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncluirSerie)
            Me.columnRegularizaciones = New Global.System.Data.DataColumn("Regularizaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularizaciones)
            Me.columnSubLineas_Documentos = New Global.System.Data.DataColumn("SubLineas_Documentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLineas_Documentos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_ExportRow() As Config_ExportRow
            Return CType(Me.NewRow,Config_ExportRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_ExportRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_ExportRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_ExportRowChanged(Me, New Config_ExportRowChangeEvent(CType(e.Row,Config_ExportRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_ExportRowChanging(Me, New Config_ExportRowChangeEvent(CType(e.Row,Config_ExportRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_ExportRowDeleted(Me, New Config_ExportRowChangeEvent(CType(e.Row,Config_ExportRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_ExportRowDeleting(Me, New Config_ExportRowChangeEvent(CType(e.Row,Config_ExportRow), e.Action))
        End Sub

        Public Sub RemoveConfig_ExportRow(ByVal row As Config_ExportRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_ExportRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Export As Config_ExportDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Export = CType(Me.Table,Config_ExportDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.DescripcionColumn) = value
            End Set
        End Property

        Public Property Term_ini() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.Term_iniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Term_ini' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.Term_iniColumn) = value
            End Set
        End Property

        Public Property Term_fin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.Term_finColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Term_fin' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.Term_finColumn) = value
            End Set
        End Property

        Public Property Prefijo() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.PrefijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prefijo' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.PrefijoColumn) = value
            End Set
        End Property

        Public Property Ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.RutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.RutaColumn) = value
            End Set
        End Property

        Public Property TB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.TBColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TB' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.TBColumn) = value
            End Set
        End Property

        Public Property TM() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.TMColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TM' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.TMColumn) = value
            End Set
        End Property

        Public Property FA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.FAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FA' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.FAColumn) = value
            End Set
        End Property

        Public Property FR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.FRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FR' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.FRColumn) = value
            End Set
        End Property

        Public Property AL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.ALColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.ALColumn) = value
            End Set
        End Property

        Public Property TipoExport() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.TipoExportColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoExport' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.TipoExportColumn) = value
            End Set
        End Property

        Public Property Clientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.ClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.ClientesColumn) = value
            End Set
        End Property

        Public Property ClientesSDO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.ClientesSDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientesSDO' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.ClientesSDOColumn) = value
            End Set
        End Property

        Public Property Articulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.ArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulos' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.ArticulosColumn) = value
            End Set
        End Property

        Public Property Albaranes_Compra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.Albaranes_CompraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Albaranes_Compra' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.Albaranes_CompraColumn) = value
            End Set
        End Property

        Public Property Facturas_Compra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.Facturas_CompraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturas_Compra' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.Facturas_CompraColumn) = value
            End Set
        End Property

        Public Property Proveedores() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.ProveedoresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedores' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.ProveedoresColumn) = value
            End Set
        End Property

        Public Property Departamentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.DepartamentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamentos' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.DepartamentosColumn) = value
            End Set
        End Property

        Public Property Familias() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.FamiliasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familias' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.FamiliasColumn) = value
            End Set
        End Property

        Public Property Subfamilias() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.SubfamiliasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subfamilias' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.SubfamiliasColumn) = value
            End Set
        End Property

        Public Property Codigos_Alternativos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.Codigos_AlternativosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigos_Alternativos' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.Codigos_AlternativosColumn) = value
            End Set
        End Property

        Public Property Puntos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.PuntosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.PuntosColumn) = value
            End Set
        End Property

        Public Property CaracterSeparadorTXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.CaracterSeparadorTXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaracterSeparadorTXT' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.CaracterSeparadorTXTColumn) = value
            End Set
        End Property

        Public Property Albaranes_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.Albaranes_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Albaranes_Venta' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.Albaranes_VentaColumn) = value
            End Set
        End Property

        Public Property Facturas_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.Facturas_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturas_Venta' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.Facturas_VentaColumn) = value
            End Set
        End Property

        Public Property Regularizaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.RegularizacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Regularizaciones' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.RegularizacionesColumn) = value
            End Set
        End Property

        Public Property SubLineas_Documentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export.SubLineas_DocumentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubLineas_Documentos' in table 'Config_Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export.SubLineas_DocumentosColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Export.DescripcionColumn)
        End Function
    End Class

    Public Class Config_ExportRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_ExportRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_ExportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_ExportRow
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

    Partial Public Class DtArticulosDesglosadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtArticulosDesglosadosRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUds As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtArticulosDesglosados"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtArticulosDesglosadosRow
            Get
                Return CType(Me.Rows(index),DtArticulosDesglosadosRow)
            End Get
        End Property

        Public Event DtArticulosDesglosadosRowChanging As DtArticulosDesglosadosRowChangeEventHandler

        Public Event DtArticulosDesglosadosRowChanged As DtArticulosDesglosadosRowChangeEventHandler

        Public Event DtArticulosDesglosadosRowDeleting As DtArticulosDesglosadosRowChangeEventHandler

        Public Event DtArticulosDesglosadosRowDeleted As DtArticulosDesglosadosRowChangeEventHandler

        Public Overloads Sub AddDtArticulosDesglosadosRow(ByVal row As DtArticulosDesglosadosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtArticulosDesglosadosRow(ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Uds As Decimal) As DtArticulosDesglosadosRow
            Dim rowDtArticulosDesglosadosRow As DtArticulosDesglosadosRow = CType(Me.NewRow,DtArticulosDesglosadosRow)
            Dim columnValuesArray() As Object = New Object() {PLU, Descripcion, Uds}
            rowDtArticulosDesglosadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtArticulosDesglosadosRow)
            Return rowDtArticulosDesglosadosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtArticulosDesglosadosDataTable = CType(MyBase.Clone,DtArticulosDesglosadosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtArticulosDesglosadosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUds = MyBase.Columns("Uds")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnPLU.AllowDBNull = false
        End Sub

        Public Function NewDtArticulosDesglosadosRow() As DtArticulosDesglosadosRow
            Return CType(Me.NewRow,DtArticulosDesglosadosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtArticulosDesglosadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtArticulosDesglosadosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtArticulosDesglosadosRowChanged(Me, New DtArticulosDesglosadosRowChangeEvent(CType(e.Row,DtArticulosDesglosadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtArticulosDesglosadosRowChanging(Me, New DtArticulosDesglosadosRowChangeEvent(CType(e.Row,DtArticulosDesglosadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtArticulosDesglosadosRowDeleted(Me, New DtArticulosDesglosadosRowChangeEvent(CType(e.Row,DtArticulosDesglosadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtArticulosDesglosadosRowDeleting(Me, New DtArticulosDesglosadosRowChangeEvent(CType(e.Row,DtArticulosDesglosadosRow), e.Action))
        End Sub

        Public Sub RemoveDtArticulosDesglosadosRow(ByVal row As DtArticulosDesglosadosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtArticulosDesglosadosRow
        Inherits Global.System.Data.DataRow

        Private tableDtArticulosDesglosados As DtArticulosDesglosadosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtArticulosDesglosados = CType(Me.Table,DtArticulosDesglosadosDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDesglosados.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtArticulosDesglosados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDesglosados.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDesglosados.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtArticulosDesglosados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDesglosados.DescripcionColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosDesglosados.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'DtArticulosDesglosados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosDesglosados.UdsColumn) = value
            End Set
        End Property

    End Class

    Public Class DtArticulosDesglosadosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtArticulosDesglosadosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtArticulosDesglosadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtArticulosDesglosadosRow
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

    Public Delegate Sub Config_Export_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_Export_LineasRowChangeEvent)

    Partial Public Class Config_Export_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_Export_LineasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnTabla As Global.System.Data.DataColumn
        Private columnCampo As Global.System.Data.DataColumn
        Private columnNombre As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Export_Lineas"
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

        Public ReadOnly Property TablaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTabla
            End Get
        End Property

        Public ReadOnly Property CampoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampo
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_Export_LineasRow
            Get
                Return CType(Me.Rows(index),Config_Export_LineasRow)
            End Get
        End Property

        Public Event Config_Export_LineasRowChanging As Config_Export_LineasRowChangeEventHandler

        Public Event Config_Export_LineasRowChanged As Config_Export_LineasRowChangeEventHandler

        Public Event Config_Export_LineasRowDeleting As Config_Export_LineasRowChangeEventHandler

        Public Event Config_Export_LineasRowDeleted As Config_Export_LineasRowChangeEventHandler

        Public Overloads Sub AddConfig_Export_LineasRow(ByVal row As Config_Export_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_Export_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Tabla As Decimal, ByVal Campo As String, ByVal Nombre As String) As Config_Export_LineasRow
            Dim rowConfig_Export_LineasRow As Config_Export_LineasRow = CType(Me.NewRow,Config_Export_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Tabla, Campo, Nombre}
            rowConfig_Export_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_Export_LineasRow)
            Return rowConfig_Export_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Config_Export_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Config_Export_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_Export_LineasDataTable = CType(MyBase.Clone,Config_Export_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_Export_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTabla = MyBase.Columns("Tabla")
            Me.columnCampo = MyBase.Columns("Campo")
            Me.columnNombre = MyBase.Columns("Nombre")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTabla = New Global.System.Data.DataColumn("Tabla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTabla)
            Me.columnCampo = New Global.System.Data.DataColumn("Campo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewConfig_Export_LineasRow() As Config_Export_LineasRow
            Return CType(Me.NewRow,Config_Export_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_Export_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_Export_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_Export_LineasRowChanged(Me, New Config_Export_LineasRowChangeEvent(CType(e.Row,Config_Export_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_Export_LineasRowChanging(Me, New Config_Export_LineasRowChangeEvent(CType(e.Row,Config_Export_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_Export_LineasRowDeleted(Me, New Config_Export_LineasRowChangeEvent(CType(e.Row,Config_Export_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_Export_LineasRowDeleting(Me, New Config_Export_LineasRowChangeEvent(CType(e.Row,Config_Export_LineasRow), e.Action))
        End Sub

        Public Sub RemoveConfig_Export_LineasRow(ByVal row As Config_Export_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_Export_LineasRow
        Inherits Global.System.Data.DataRow
        Private tableConfig_Export_Lineas As Config_Export_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Export_Lineas = CType(Me.Table,Config_Export_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Export_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Export_Lineas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableConfig_Export_Lineas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Config_Export_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Export_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableConfig_Export_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Tabla() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export_Lineas.TablaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tabla' in table 'Config_Export_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export_Lineas.TablaColumn) = value
            End Set
        End Property

        Public Function IsTablaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Export_Lineas.TablaColumn)
        End Function

        Public Sub SetTablaNull()
            Me(Me.tableConfig_Export_Lineas.TablaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Campo() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export_Lineas.CampoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Campo' in table 'Config_Export_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export_Lineas.CampoColumn) = value
            End Set
        End Property

        Public Function IsCampoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Export_Lineas.CampoColumn)
        End Function

        Public Sub SetCampoNull()
            Me(Me.tableConfig_Export_Lineas.CampoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Export_Lineas.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Config_Export_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Export_Lineas.NombreColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Export_Lineas.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableConfig_Export_Lineas.NombreColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Config_Export_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Config_Export_LineasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_Export_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_Export_LineasRow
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
