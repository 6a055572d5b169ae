Option Strict Off
Option Explicit On

' Typed DataSet DsConfigHandyTablet: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigHandyTablet
    Inherits Global.System.Data.DataSet

    Private tableConfig_HandyTablet As Config_HandyTabletDataTable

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
    Public ReadOnly Property Config_HandyTablet() As Config_HandyTabletDataTable
        Get
            Return Me.tableConfig_HandyTablet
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
        Dim cln As DsConfigHandyTablet = CType(MyBase.Clone,DsConfigHandyTablet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_HandyTablet = CType(MyBase.Tables("Config_HandyTablet"),Config_HandyTabletDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_HandyTablet) Is Nothing) Then
                Me.tableConfig_HandyTablet.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigHandyTablet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigHandyTablet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_HandyTablet = New Config_HandyTabletDataTable()
        MyBase.Tables.Add(Me.tableConfig_HandyTablet)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_HandyTabletRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_HandyTabletRowChangeEvent)

    Partial Public Class Config_HandyTabletDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_HandyTabletRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnIP_Handy1 As Global.System.Data.DataColumn

        Private columnIP_Handy2 As Global.System.Data.DataColumn

        Private columnIP_Handy3 As Global.System.Data.DataColumn

        Private columnIP_Handy4 As Global.System.Data.DataColumn

        Private columnIP_Handy5 As Global.System.Data.DataColumn

        Private columnIP_Handy6 As Global.System.Data.DataColumn

        Private columnIP_Handy7 As Global.System.Data.DataColumn

        Private columnIP_Handy8 As Global.System.Data.DataColumn

        Private columnIP_Handy9 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio1 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio2 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio3 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio4 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio5 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio6 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio7 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio8 As Global.System.Data.DataColumn

        Private columnCamarero_Obligatorio9 As Global.System.Data.DataColumn

        Private columnActivar_Modo_Demo As Global.System.Data.DataColumn

        Private columnG1_Grupo_Activo As Global.System.Data.DataColumn

        Private columnG1_Num_Perfil_DepArt As Global.System.Data.DataColumn

        Private columnG1_Ticket_Barra As Global.System.Data.DataColumn

        Private columnG1_Impresora_TicBarra As Global.System.Data.DataColumn

        Private columnG1_Diseno_TicBarra As Global.System.Data.DataColumn

        Private columnG1_Impresora_Comprobante_TicBarra As Global.System.Data.DataColumn

        Private columnG1_Diseno_Comprobante_TicBarra As Global.System.Data.DataColumn

        Private columnG1_Ticket_Mesa As Global.System.Data.DataColumn

        Private columnG1_Impresora_TicMesa As Global.System.Data.DataColumn

        Private columnG1_Diseno_TicMesa As Global.System.Data.DataColumn

        Private columnG1_Impresora_Comprobante_TicMesa As Global.System.Data.DataColumn

        Private columnG1_Diseno_Comprobante_TicMesa As Global.System.Data.DataColumn

        Private columnG1_Salon1 As Global.System.Data.DataColumn

        Private columnG1_Salon2 As Global.System.Data.DataColumn

        Private columnG1_Salon3 As Global.System.Data.DataColumn

        Private columnG1_Salon4 As Global.System.Data.DataColumn

        Private columnG1_Salon5 As Global.System.Data.DataColumn

        Private columnG1_Peticion_Comensales As Global.System.Data.DataColumn

        Private columnG1_Aplicar_Hora_Feliz As Global.System.Data.DataColumn

        Private columnG1_Edicion_Aut_Menu As Global.System.Data.DataColumn

        Private columnG1_Edicion_Aut_FastFood As Global.System.Data.DataColumn

        Private columnG1_Peticion_Cambio As Global.System.Data.DataColumn

        Private columnG1_Pago_Directo As Global.System.Data.DataColumn

        Private columnG1_Obligatorio_EntrarComensales As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_HandyTablet"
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property IP_Handy1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy1
            End Get
        End Property

        Public ReadOnly Property IP_Handy2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy2
            End Get
        End Property

        Public ReadOnly Property IP_Handy3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy3
            End Get
        End Property

        Public ReadOnly Property IP_Handy4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy4
            End Get
        End Property

        Public ReadOnly Property IP_Handy5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy5
            End Get
        End Property

        Public ReadOnly Property IP_Handy6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy6
            End Get
        End Property

        Public ReadOnly Property IP_Handy7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy7
            End Get
        End Property

        Public ReadOnly Property IP_Handy8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy8
            End Get
        End Property

        Public ReadOnly Property IP_Handy9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP_Handy9
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio1
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio2
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio3
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio4
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio5
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio6
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio7
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio8
            End Get
        End Property

        Public ReadOnly Property Camarero_Obligatorio9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Obligatorio9
            End Get
        End Property

        Public ReadOnly Property Activar_Modo_DemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Modo_Demo
            End Get
        End Property

        Public ReadOnly Property G1_Grupo_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Grupo_Activo
            End Get
        End Property

        Public ReadOnly Property G1_Num_Perfil_DepArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Num_Perfil_DepArt
            End Get
        End Property

        Public ReadOnly Property G1_Ticket_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Ticket_Barra
            End Get
        End Property

        Public ReadOnly Property G1_Impresora_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Impresora_TicBarra
            End Get
        End Property

        Public ReadOnly Property G1_Diseno_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Diseno_TicBarra
            End Get
        End Property

        Public ReadOnly Property G1_Impresora_Comprobante_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Impresora_Comprobante_TicBarra
            End Get
        End Property

        Public ReadOnly Property G1_Diseno_Comprobante_TicBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Diseno_Comprobante_TicBarra
            End Get
        End Property

        Public ReadOnly Property G1_Ticket_MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Ticket_Mesa
            End Get
        End Property

        Public ReadOnly Property G1_Impresora_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Impresora_TicMesa
            End Get
        End Property

        Public ReadOnly Property G1_Diseno_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Diseno_TicMesa
            End Get
        End Property

        Public ReadOnly Property G1_Impresora_Comprobante_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Impresora_Comprobante_TicMesa
            End Get
        End Property

        Public ReadOnly Property G1_Diseno_Comprobante_TicMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Diseno_Comprobante_TicMesa
            End Get
        End Property

        Public ReadOnly Property G1_Salon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Salon1
            End Get
        End Property

        Public ReadOnly Property G1_Salon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Salon2
            End Get
        End Property

        Public ReadOnly Property G1_Salon3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Salon3
            End Get
        End Property

        Public ReadOnly Property G1_Salon4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Salon4
            End Get
        End Property

        Public ReadOnly Property G1_Salon5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Salon5
            End Get
        End Property

        Public ReadOnly Property G1_Peticion_ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Peticion_Comensales
            End Get
        End Property

        Public ReadOnly Property G1_Aplicar_Hora_FelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Aplicar_Hora_Feliz
            End Get
        End Property

        Public ReadOnly Property G1_Edicion_Aut_MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Edicion_Aut_Menu
            End Get
        End Property

        Public ReadOnly Property G1_Edicion_Aut_FastFoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Edicion_Aut_FastFood
            End Get
        End Property

        Public ReadOnly Property G1_Peticion_CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Peticion_Cambio
            End Get
        End Property

        Public ReadOnly Property G1_Pago_DirectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Pago_Directo
            End Get
        End Property

        Public ReadOnly Property G1_Obligatorio_EntrarComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG1_Obligatorio_EntrarComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_HandyTabletRow
            Get
                Return CType(Me.Rows(index),Config_HandyTabletRow)
            End Get
        End Property

        Public Event Config_HandyTabletRowChanging As Config_HandyTabletRowChangeEventHandler

        Public Event Config_HandyTabletRowChanged As Config_HandyTabletRowChangeEventHandler

        Public Event Config_HandyTabletRowDeleting As Config_HandyTabletRowChangeEventHandler

        Public Event Config_HandyTabletRowDeleted As Config_HandyTabletRowChangeEventHandler

        Public Overloads Sub AddConfig_HandyTabletRow(ByVal row As Config_HandyTabletRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_HandyTabletRow(ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal IP_Handy1 As String, ByVal IP_Handy2 As String, ByVal IP_Handy3 As String, ByVal IP_Handy4 As String, ByVal IP_Handy5 As String, ByVal IP_Handy6 As String, ByVal IP_Handy7 As String, ByVal IP_Handy8 As String, ByVal IP_Handy9 As String, ByVal Camarero_Obligatorio1 As Decimal, ByVal Camarero_Obligatorio2 As Decimal, ByVal Camarero_Obligatorio3 As Decimal, ByVal Camarero_Obligatorio4 As Decimal, ByVal Camarero_Obligatorio5 As Decimal, ByVal Camarero_Obligatorio6 As Decimal, ByVal Camarero_Obligatorio7 As Decimal, ByVal Camarero_Obligatorio8 As Decimal, ByVal Camarero_Obligatorio9 As Decimal, ByVal Activar_Modo_Demo As Boolean, ByVal G1_Grupo_Activo As Boolean, ByVal G1_Num_Perfil_DepArt As Decimal, ByVal G1_Ticket_Barra As Boolean, ByVal G1_Impresora_TicBarra As Decimal, ByVal G1_Diseno_TicBarra As String, ByVal G1_Impresora_Comprobante_TicBarra As Decimal, ByVal G1_Diseno_Comprobante_TicBarra As String, ByVal G1_Ticket_Mesa As Boolean, ByVal G1_Impresora_TicMesa As Decimal, ByVal G1_Diseno_TicMesa As String, ByVal G1_Impresora_Comprobante_TicMesa As Decimal, ByVal G1_Diseno_Comprobante_TicMesa As String, ByVal G1_Salon1 As Decimal, ByVal G1_Salon2 As Decimal, ByVal G1_Salon3 As Decimal, ByVal G1_Salon4 As Decimal, ByVal G1_Salon5 As Decimal, ByVal G1_Peticion_Comensales As Boolean, ByVal G1_Aplicar_Hora_Feliz As Boolean, ByVal G1_Edicion_Aut_Menu As Boolean, ByVal G1_Edicion_Aut_FastFood As Boolean, ByVal G1_Peticion_Cambio As Boolean, ByVal G1_Pago_Directo As Decimal, ByVal G1_Obligatorio_EntrarComensales As Boolean) As Config_HandyTabletRow
            Dim rowConfig_HandyTabletRow As Config_HandyTabletRow = CType(Me.NewRow,Config_HandyTabletRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Descripcion, IP_Handy1, IP_Handy2, IP_Handy3, IP_Handy4, IP_Handy5, IP_Handy6, IP_Handy7, IP_Handy8, IP_Handy9, Camarero_Obligatorio1, Camarero_Obligatorio2, Camarero_Obligatorio3, Camarero_Obligatorio4, Camarero_Obligatorio5, Camarero_Obligatorio6, Camarero_Obligatorio7, Camarero_Obligatorio8, Camarero_Obligatorio9, Activar_Modo_Demo, G1_Grupo_Activo, G1_Num_Perfil_DepArt, G1_Ticket_Barra, G1_Impresora_TicBarra, G1_Diseno_TicBarra, G1_Impresora_Comprobante_TicBarra, G1_Diseno_Comprobante_TicBarra, G1_Ticket_Mesa, G1_Impresora_TicMesa, G1_Diseno_TicMesa, G1_Impresora_Comprobante_TicMesa, G1_Diseno_Comprobante_TicMesa, G1_Salon1, G1_Salon2, G1_Salon3, G1_Salon4, G1_Salon5, G1_Peticion_Comensales, G1_Aplicar_Hora_Feliz, G1_Edicion_Aut_Menu, G1_Edicion_Aut_FastFood, G1_Peticion_Cambio, G1_Pago_Directo, G1_Obligatorio_EntrarComensales}
            rowConfig_HandyTabletRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_HandyTabletRow)
            Return rowConfig_HandyTabletRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_HandyTabletRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_HandyTabletRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_HandyTabletDataTable = CType(MyBase.Clone,Config_HandyTabletDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_HandyTabletDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnIP_Handy1 = MyBase.Columns("IP_Handy1")
            Me.columnIP_Handy2 = MyBase.Columns("IP_Handy2")
            Me.columnIP_Handy3 = MyBase.Columns("IP_Handy3")
            Me.columnIP_Handy4 = MyBase.Columns("IP_Handy4")
            Me.columnIP_Handy5 = MyBase.Columns("IP_Handy5")
            Me.columnIP_Handy6 = MyBase.Columns("IP_Handy6")
            Me.columnIP_Handy7 = MyBase.Columns("IP_Handy7")
            Me.columnIP_Handy8 = MyBase.Columns("IP_Handy8")
            Me.columnIP_Handy9 = MyBase.Columns("IP_Handy9")
            Me.columnCamarero_Obligatorio1 = MyBase.Columns("Camarero_Obligatorio1")
            Me.columnCamarero_Obligatorio2 = MyBase.Columns("Camarero_Obligatorio2")
            Me.columnCamarero_Obligatorio3 = MyBase.Columns("Camarero_Obligatorio3")
            Me.columnCamarero_Obligatorio4 = MyBase.Columns("Camarero_Obligatorio4")
            Me.columnCamarero_Obligatorio5 = MyBase.Columns("Camarero_Obligatorio5")
            Me.columnCamarero_Obligatorio6 = MyBase.Columns("Camarero_Obligatorio6")
            Me.columnCamarero_Obligatorio7 = MyBase.Columns("Camarero_Obligatorio7")
            Me.columnCamarero_Obligatorio8 = MyBase.Columns("Camarero_Obligatorio8")
            Me.columnCamarero_Obligatorio9 = MyBase.Columns("Camarero_Obligatorio9")
            Me.columnActivar_Modo_Demo = MyBase.Columns("Activar_Modo_Demo")
            Me.columnG1_Grupo_Activo = MyBase.Columns("G1_Grupo_Activo")
            Me.columnG1_Num_Perfil_DepArt = MyBase.Columns("G1_Num_Perfil_DepArt")
            Me.columnG1_Ticket_Barra = MyBase.Columns("G1_Ticket_Barra")
            Me.columnG1_Impresora_TicBarra = MyBase.Columns("G1_Impresora_TicBarra")
            Me.columnG1_Diseno_TicBarra = MyBase.Columns("G1_Diseno_TicBarra")
            Me.columnG1_Impresora_Comprobante_TicBarra = MyBase.Columns("G1_Impresora_Comprobante_TicBarra")
            Me.columnG1_Diseno_Comprobante_TicBarra = MyBase.Columns("G1_Diseno_Comprobante_TicBarra")
            Me.columnG1_Ticket_Mesa = MyBase.Columns("G1_Ticket_Mesa")
            Me.columnG1_Impresora_TicMesa = MyBase.Columns("G1_Impresora_TicMesa")
            Me.columnG1_Diseno_TicMesa = MyBase.Columns("G1_Diseno_TicMesa")
            Me.columnG1_Impresora_Comprobante_TicMesa = MyBase.Columns("G1_Impresora_Comprobante_TicMesa")
            Me.columnG1_Diseno_Comprobante_TicMesa = MyBase.Columns("G1_Diseno_Comprobante_TicMesa")
            Me.columnG1_Salon1 = MyBase.Columns("G1_Salon1")
            Me.columnG1_Salon2 = MyBase.Columns("G1_Salon2")
            Me.columnG1_Salon3 = MyBase.Columns("G1_Salon3")
            Me.columnG1_Salon4 = MyBase.Columns("G1_Salon4")
            Me.columnG1_Salon5 = MyBase.Columns("G1_Salon5")
            Me.columnG1_Peticion_Comensales = MyBase.Columns("G1_Peticion_Comensales")
            Me.columnG1_Aplicar_Hora_Feliz = MyBase.Columns("G1_Aplicar_Hora_Feliz")
            Me.columnG1_Edicion_Aut_Menu = MyBase.Columns("G1_Edicion_Aut_Menu")
            Me.columnG1_Edicion_Aut_FastFood = MyBase.Columns("G1_Edicion_Aut_FastFood")
            Me.columnG1_Peticion_Cambio = MyBase.Columns("G1_Peticion_Cambio")
            Me.columnG1_Pago_Directo = MyBase.Columns("G1_Pago_Directo")
            Me.columnG1_Obligatorio_EntrarComensales = MyBase.Columns("G1_Obligatorio_EntrarComensales")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnIP_Handy1 = New Global.System.Data.DataColumn("IP_Handy1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy1)
            Me.columnIP_Handy2 = New Global.System.Data.DataColumn("IP_Handy2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy2)
            Me.columnIP_Handy3 = New Global.System.Data.DataColumn("IP_Handy3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy3)
            Me.columnIP_Handy4 = New Global.System.Data.DataColumn("IP_Handy4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy4)
            Me.columnIP_Handy5 = New Global.System.Data.DataColumn("IP_Handy5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy5)
            Me.columnIP_Handy6 = New Global.System.Data.DataColumn("IP_Handy6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy6)
            Me.columnIP_Handy7 = New Global.System.Data.DataColumn("IP_Handy7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy7)
            Me.columnIP_Handy8 = New Global.System.Data.DataColumn("IP_Handy8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy8)
            Me.columnIP_Handy9 = New Global.System.Data.DataColumn("IP_Handy9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP_Handy9)
            Me.columnCamarero_Obligatorio1 = New Global.System.Data.DataColumn("Camarero_Obligatorio1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio1)
            Me.columnCamarero_Obligatorio2 = New Global.System.Data.DataColumn("Camarero_Obligatorio2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio2)
            Me.columnCamarero_Obligatorio3 = New Global.System.Data.DataColumn("Camarero_Obligatorio3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio3)
            Me.columnCamarero_Obligatorio4 = New Global.System.Data.DataColumn("Camarero_Obligatorio4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio4)
            Me.columnCamarero_Obligatorio5 = New Global.System.Data.DataColumn("Camarero_Obligatorio5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio5)
            Me.columnCamarero_Obligatorio6 = New Global.System.Data.DataColumn("Camarero_Obligatorio6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio6)
            Me.columnCamarero_Obligatorio7 = New Global.System.Data.DataColumn("Camarero_Obligatorio7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio7)
            Me.columnCamarero_Obligatorio8 = New Global.System.Data.DataColumn("Camarero_Obligatorio8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio8)
            Me.columnCamarero_Obligatorio9 = New Global.System.Data.DataColumn("Camarero_Obligatorio9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCamarero_Obligatorio9)
            Me.columnActivar_Modo_Demo = New Global.System.Data.DataColumn("Activar_Modo_Demo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Modo_Demo)
            Me.columnG1_Grupo_Activo = New Global.System.Data.DataColumn("G1_Grupo_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Grupo_Activo)
            Me.columnG1_Num_Perfil_DepArt = New Global.System.Data.DataColumn("G1_Num_Perfil_DepArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Num_Perfil_DepArt)
            Me.columnG1_Ticket_Barra = New Global.System.Data.DataColumn("G1_Ticket_Barra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Ticket_Barra)
            Me.columnG1_Impresora_TicBarra = New Global.System.Data.DataColumn("G1_Impresora_TicBarra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Impresora_TicBarra)
            Me.columnG1_Diseno_TicBarra = New Global.System.Data.DataColumn("G1_Diseno_TicBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Diseno_TicBarra)
            Me.columnG1_Impresora_Comprobante_TicBarra = New Global.System.Data.DataColumn("G1_Impresora_Comprobante_TicBarra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Impresora_Comprobante_TicBarra)
            Me.columnG1_Diseno_Comprobante_TicBarra = New Global.System.Data.DataColumn("G1_Diseno_Comprobante_TicBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Diseno_Comprobante_TicBarra)
            Me.columnG1_Ticket_Mesa = New Global.System.Data.DataColumn("G1_Ticket_Mesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Ticket_Mesa)
            Me.columnG1_Impresora_TicMesa = New Global.System.Data.DataColumn("G1_Impresora_TicMesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Impresora_TicMesa)
            Me.columnG1_Diseno_TicMesa = New Global.System.Data.DataColumn("G1_Diseno_TicMesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Diseno_TicMesa)
            Me.columnG1_Impresora_Comprobante_TicMesa = New Global.System.Data.DataColumn("G1_Impresora_Comprobante_TicMesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Impresora_Comprobante_TicMesa)
            Me.columnG1_Diseno_Comprobante_TicMesa = New Global.System.Data.DataColumn("G1_Diseno_Comprobante_TicMesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Diseno_Comprobante_TicMesa)
            Me.columnG1_Salon1 = New Global.System.Data.DataColumn("G1_Salon1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Salon1)
            Me.columnG1_Salon2 = New Global.System.Data.DataColumn("G1_Salon2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Salon2)
            Me.columnG1_Salon3 = New Global.System.Data.DataColumn("G1_Salon3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Salon3)
            Me.columnG1_Salon4 = New Global.System.Data.DataColumn("G1_Salon4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Salon4)
            Me.columnG1_Salon5 = New Global.System.Data.DataColumn("G1_Salon5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Salon5)
            Me.columnG1_Peticion_Comensales = New Global.System.Data.DataColumn("G1_Peticion_Comensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Peticion_Comensales)
            Me.columnG1_Aplicar_Hora_Feliz = New Global.System.Data.DataColumn("G1_Aplicar_Hora_Feliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Aplicar_Hora_Feliz)
            Me.columnG1_Edicion_Aut_Menu = New Global.System.Data.DataColumn("G1_Edicion_Aut_Menu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Edicion_Aut_Menu)
            Me.columnG1_Edicion_Aut_FastFood = New Global.System.Data.DataColumn("G1_Edicion_Aut_FastFood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Edicion_Aut_FastFood)
            Me.columnG1_Peticion_Cambio = New Global.System.Data.DataColumn("G1_Peticion_Cambio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Peticion_Cambio)
            Me.columnG1_Pago_Directo = New Global.System.Data.DataColumn("G1_Pago_Directo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Pago_Directo)
            Me.columnG1_Obligatorio_EntrarComensales = New Global.System.Data.DataColumn("G1_Obligatorio_EntrarComensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG1_Obligatorio_EntrarComensales)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_HandyTabletRow() As Config_HandyTabletRow
            Return CType(Me.NewRow,Config_HandyTabletRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_HandyTabletRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_HandyTabletRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_HandyTabletRowChanged(Me, New Config_HandyTabletRowChangeEvent(CType(e.Row,Config_HandyTabletRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_HandyTabletRowChanging(Me, New Config_HandyTabletRowChangeEvent(CType(e.Row,Config_HandyTabletRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_HandyTabletRowDeleted(Me, New Config_HandyTabletRowChangeEvent(CType(e.Row,Config_HandyTabletRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_HandyTabletRowDeleting(Me, New Config_HandyTabletRowChangeEvent(CType(e.Row,Config_HandyTabletRow), e.Action))
        End Sub

        Public Sub RemoveConfig_HandyTabletRow(ByVal row As Config_HandyTabletRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_HandyTabletRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_HandyTablet As Config_HandyTabletDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_HandyTablet = CType(Me.Table,Config_HandyTabletDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.TerminalColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.DescripcionColumn) = value
            End Set
        End Property

        Public Property IP_Handy1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.IP_Handy1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy1' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.IP_Handy1Column) = value
            End Set
        End Property

        Public Property IP_Handy2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.IP_Handy2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy2' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.IP_Handy2Column) = value
            End Set
        End Property

        Public Property IP_Handy3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.IP_Handy3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy3' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.IP_Handy3Column) = value
            End Set
        End Property

        Public Property IP_Handy4() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.IP_Handy4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy4' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.IP_Handy4Column) = value
            End Set
        End Property

        Public Property IP_Handy5() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.IP_Handy5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy5' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.IP_Handy5Column) = value
            End Set
        End Property

        Public Property IP_Handy6() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.IP_Handy6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy6' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.IP_Handy6Column) = value
            End Set
        End Property

        Public Property IP_Handy7() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.IP_Handy7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy7' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.IP_Handy7Column) = value
            End Set
        End Property

        Public Property IP_Handy8() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.IP_Handy8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy8' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.IP_Handy8Column) = value
            End Set
        End Property

        Public Property IP_Handy9() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.IP_Handy9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP_Handy9' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.IP_Handy9Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio1' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio1Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio2' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio2Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio3' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio3Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio4' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio4Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio5' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio5Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio6' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio6Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio7' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio7Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio8' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio8Column) = value
            End Set
        End Property

        Public Property Camarero_Obligatorio9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Obligatorio9' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.Camarero_Obligatorio9Column) = value
            End Set
        End Property

        Public Property Activar_Modo_Demo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.Activar_Modo_DemoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Modo_Demo' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.Activar_Modo_DemoColumn) = value
            End Set
        End Property

        Public Property G1_Grupo_Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Grupo_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Grupo_Activo' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Grupo_ActivoColumn) = value
            End Set
        End Property

        Public Property G1_Num_Perfil_DepArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Num_Perfil_DepArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Num_Perfil_DepArt' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Num_Perfil_DepArtColumn) = value
            End Set
        End Property

        Public Property G1_Ticket_Barra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Ticket_BarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Ticket_Barra' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Ticket_BarraColumn) = value
            End Set
        End Property

        Public Property G1_Impresora_TicBarra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Impresora_TicBarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Impresora_TicBarra' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Impresora_TicBarraColumn) = value
            End Set
        End Property

        Public Property G1_Diseno_TicBarra() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Diseno_TicBarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Diseno_TicBarra' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Diseno_TicBarraColumn) = value
            End Set
        End Property

        Public Property G1_Impresora_Comprobante_TicBarra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Impresora_Comprobante_TicBarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Impresora_Comprobante_TicBarra' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Impresora_Comprobante_TicBarraColumn) = value
            End Set
        End Property

        Public Property G1_Diseno_Comprobante_TicBarra() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Diseno_Comprobante_TicBarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Diseno_Comprobante_TicBarra' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Diseno_Comprobante_TicBarraColumn) = value
            End Set
        End Property

        Public Property G1_Ticket_Mesa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Ticket_MesaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Ticket_Mesa' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Ticket_MesaColumn) = value
            End Set
        End Property

        Public Property G1_Impresora_TicMesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Impresora_TicMesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Impresora_TicMesa' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Impresora_TicMesaColumn) = value
            End Set
        End Property

        Public Property G1_Diseno_TicMesa() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Diseno_TicMesaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Diseno_TicMesa' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Diseno_TicMesaColumn) = value
            End Set
        End Property

        Public Property G1_Impresora_Comprobante_TicMesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Impresora_Comprobante_TicMesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Impresora_Comprobante_TicMesa' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Impresora_Comprobante_TicMesaColumn) = value
            End Set
        End Property

        Public Property G1_Diseno_Comprobante_TicMesa() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Diseno_Comprobante_TicMesaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Diseno_Comprobante_TicMesa' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Diseno_Comprobante_TicMesaColumn) = value
            End Set
        End Property

        Public Property G1_Salon1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Salon1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Salon1' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Salon1Column) = value
            End Set
        End Property

        Public Property G1_Salon2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Salon2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Salon2' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Salon2Column) = value
            End Set
        End Property

        Public Property G1_Salon3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Salon3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Salon3' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Salon3Column) = value
            End Set
        End Property

        Public Property G1_Salon4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Salon4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Salon4' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Salon4Column) = value
            End Set
        End Property

        Public Property G1_Salon5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Salon5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Salon5' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Salon5Column) = value
            End Set
        End Property

        Public Property G1_Peticion_Comensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Peticion_ComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Peticion_Comensales' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Peticion_ComensalesColumn) = value
            End Set
        End Property

        Public Property G1_Aplicar_Hora_Feliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Aplicar_Hora_FelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Aplicar_Hora_Feliz' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Aplicar_Hora_FelizColumn) = value
            End Set
        End Property

        Public Property G1_Edicion_Aut_Menu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Edicion_Aut_MenuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Edicion_Aut_Menu' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Edicion_Aut_MenuColumn) = value
            End Set
        End Property

        Public Property G1_Edicion_Aut_FastFood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Edicion_Aut_FastFoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Edicion_Aut_FastFood' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Edicion_Aut_FastFoodColumn) = value
            End Set
        End Property

        Public Property G1_Peticion_Cambio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Peticion_CambioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Peticion_Cambio' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Peticion_CambioColumn) = value
            End Set
        End Property

        Public Property G1_Pago_Directo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Pago_DirectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Pago_Directo' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Pago_DirectoColumn) = value
            End Set
        End Property

        Public Property G1_Obligatorio_EntrarComensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_HandyTablet.G1_Obligatorio_EntrarComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'G1_Obligatorio_EntrarComensales' in table 'Config_HandyTablet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_HandyTablet.G1_Obligatorio_EntrarComensalesColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_HandyTablet.TerminalColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_HandyTablet.DescripcionColumn)
        End Function
    End Class

    Public Class Config_HandyTabletRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_HandyTabletRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_HandyTabletRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_HandyTabletRow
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
