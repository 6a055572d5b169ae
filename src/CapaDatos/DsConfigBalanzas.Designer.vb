Option Strict Off
Option Explicit On

' Typed DataSet DsConfigBalanzas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigBalanzas
    Inherits Global.System.Data.DataSet

    Private tableConfig_Balanzas As Config_BalanzasDataTable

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
    Public ReadOnly Property Config_Balanzas() As Config_BalanzasDataTable
        Get
            Return Me.tableConfig_Balanzas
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
        Dim cln As DsConfigBalanzas = CType(MyBase.Clone,DsConfigBalanzas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Balanzas = CType(MyBase.Tables("Config_Balanzas"),Config_BalanzasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Balanzas) Is Nothing) Then
                Me.tableConfig_Balanzas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigBalanzas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigBalanzas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Balanzas = New Config_BalanzasDataTable()
        MyBase.Tables.Add(Me.tableConfig_Balanzas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_BalanzasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_BalanzasRowChangeEvent)

    Partial Public Class Config_BalanzasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_BalanzasRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNum_Balanza As Global.System.Data.DataColumn

        Private columnNum_Puerto As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Activacion As Global.System.Data.DataColumn

        Private columnDigito_Final_Activacion As Global.System.Data.DataColumn

        Private columnCadena_Activacion As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Unidades As Global.System.Data.DataColumn

        Private columnDigito_Final_Unidades As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Articulo As Global.System.Data.DataColumn

        Private columnDigito_Final_Articulos As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Importe As Global.System.Data.DataColumn

        Private columnDigito_Final_Importe As Global.System.Data.DataColumn

        Private columnGramos_kilos As Global.System.Data.DataColumn

        Private columnPFN_Tipo As Global.System.Data.DataColumn

        Private columnPFN_Identificador As Global.System.Data.DataColumn

        Private columnFichero_Tipo_Balanza As Global.System.Data.DataColumn

        Private columnFichero_Ruta As Global.System.Data.DataColumn

        Private columnFichero_PLU_Comentario As Global.System.Data.DataColumn

        Private columnFichero_PLU_Generico As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Activacion2 As Global.System.Data.DataColumn

        Private columnDigito_Final_Activacion2 As Global.System.Data.DataColumn

        Private columnCadena_Activacion2 As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Unidades2 As Global.System.Data.DataColumn

        Private columnDigito_Final_Unidades2 As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Articulo2 As Global.System.Data.DataColumn

        Private columnDigito_Final_Articulo2 As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Importe2 As Global.System.Data.DataColumn

        Private columnDigito_Final_Importe2 As Global.System.Data.DataColumn

        Private columnGramos_kilos2 As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Activacion3 As Global.System.Data.DataColumn

        Private columnDigito_Final_Activacion3 As Global.System.Data.DataColumn

        Private columnCadena_Activacion3 As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Unidades3 As Global.System.Data.DataColumn

        Private columnDigito_Final_Unidades3 As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Articulo3 As Global.System.Data.DataColumn

        Private columnDigito_Final_Articulo3 As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Importe3 As Global.System.Data.DataColumn

        Private columnDigito_Final_Importe3 As Global.System.Data.DataColumn

        Private columnGramos_kilos3 As Global.System.Data.DataColumn

        Private columnPuerto_Epelsa As Global.System.Data.DataColumn

        Private columnTipo_Balanza_Enlazada As Global.System.Data.DataColumn

        Private columnFichero_BorrarDespuesdeLeer_Receptor As Global.System.Data.DataColumn

        Private columnFichero_CadenaActivacion_Emisor As Global.System.Data.DataColumn

        Private columnFichero_CadenaActivacion_Receptor As Global.System.Data.DataColumn

        Private columnFichero_Tipo_Balanza_Emisor As Global.System.Data.DataColumn

        Private columnFichero_Ruta_Emisor As Global.System.Data.DataColumn

        Private columnAvisarPeso1kg As Global.System.Data.DataColumn

        Private columnDigitos_Plu_FicheroDibal As Global.System.Data.DataColumn

        Private columnRuta_Ipesa As Global.System.Data.DataColumn

        Private columnTiempo_Espera_Display As Global.System.Data.DataColumn

        Private columnHomolog_TipoBalanza As Global.System.Data.DataColumn

        Private columnHomolog_COM_Numero As Global.System.Data.DataColumn

        Private columnHomolog_COM_Velocidad As Global.System.Data.DataColumn

        Private columnHomolog_Ext_PesoMax1 As Global.System.Data.DataColumn

        Private columnHomolog_Ext_PesoMax2 As Global.System.Data.DataColumn

        Private columnHomolog_Ext_PesoMin As Global.System.Data.DataColumn

        Private columnHomolog_Ext_Escalon1 As Global.System.Data.DataColumn

        Private columnHomolog_Ext_Escalon2 As Global.System.Data.DataColumn

        Private columnHomolog_Ext_Tara As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Balanzas"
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

        Public ReadOnly Property Num_BalanzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Balanza
            End Get
        End Property

        Public ReadOnly Property Num_PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Puerto
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_ActivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Activacion
            End Get
        End Property

        Public ReadOnly Property Digito_Final_ActivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Activacion
            End Get
        End Property

        Public ReadOnly Property Cadena_ActivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena_Activacion
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Unidades
            End Get
        End Property

        Public ReadOnly Property Digito_Final_UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Unidades
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Articulo
            End Get
        End Property

        Public ReadOnly Property Digito_Final_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Articulos
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Importe
            End Get
        End Property

        Public ReadOnly Property Digito_Final_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Importe
            End Get
        End Property

        Public ReadOnly Property Gramos_kilosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGramos_kilos
            End Get
        End Property

        Public ReadOnly Property PFN_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFN_Tipo
            End Get
        End Property

        Public ReadOnly Property PFN_IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFN_Identificador
            End Get
        End Property

        Public ReadOnly Property Fichero_Tipo_BalanzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero_Tipo_Balanza
            End Get
        End Property

        Public ReadOnly Property Fichero_RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero_Ruta
            End Get
        End Property

        Public ReadOnly Property Fichero_PLU_ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero_PLU_Comentario
            End Get
        End Property

        Public ReadOnly Property Fichero_PLU_GenericoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero_PLU_Generico
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_Activacion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Activacion2
            End Get
        End Property

        Public ReadOnly Property Digito_Final_Activacion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Activacion2
            End Get
        End Property

        Public ReadOnly Property Cadena_Activacion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena_Activacion2
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_Unidades2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Unidades2
            End Get
        End Property

        Public ReadOnly Property Digito_Final_Unidades2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Unidades2
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_Articulo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Articulo2
            End Get
        End Property

        Public ReadOnly Property Digito_Final_Articulo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Articulo2
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_Importe2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Importe2
            End Get
        End Property

        Public ReadOnly Property Digito_Final_Importe2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Importe2
            End Get
        End Property

        Public ReadOnly Property Gramos_kilos2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGramos_kilos2
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_Activacion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Activacion3
            End Get
        End Property

        Public ReadOnly Property Digito_Final_Activacion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Activacion3
            End Get
        End Property

        Public ReadOnly Property Cadena_Activacion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena_Activacion3
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_Unidades3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Unidades3
            End Get
        End Property

        Public ReadOnly Property Digito_Final_Unidades3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Unidades3
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_Articulo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Articulo3
            End Get
        End Property

        Public ReadOnly Property Digito_Final_Articulo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Articulo3
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_Importe3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Importe3
            End Get
        End Property

        Public ReadOnly Property Digito_Final_Importe3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Importe3
            End Get
        End Property

        Public ReadOnly Property Gramos_kilos3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGramos_kilos3
            End Get
        End Property

        Public ReadOnly Property Puerto_EpelsaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto_Epelsa
            End Get
        End Property

        Public ReadOnly Property Tipo_Balanza_EnlazadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Balanza_Enlazada
            End Get
        End Property

        Public ReadOnly Property Fichero_BorrarDespuesdeLeer_ReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero_BorrarDespuesdeLeer_Receptor
            End Get
        End Property

        Public ReadOnly Property Fichero_CadenaActivacion_EmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero_CadenaActivacion_Emisor
            End Get
        End Property

        Public ReadOnly Property Fichero_CadenaActivacion_ReceptorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero_CadenaActivacion_Receptor
            End Get
        End Property

        Public ReadOnly Property Fichero_Tipo_Balanza_EmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero_Tipo_Balanza_Emisor
            End Get
        End Property

        Public ReadOnly Property Fichero_Ruta_EmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero_Ruta_Emisor
            End Get
        End Property

        Public ReadOnly Property AvisarPeso1kgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisarPeso1kg
            End Get
        End Property

        Public ReadOnly Property Digitos_Plu_FicheroDibalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigitos_Plu_FicheroDibal
            End Get
        End Property

        Public ReadOnly Property Ruta_IpesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Ipesa
            End Get
        End Property

        Public ReadOnly Property Tiempo_Espera_DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempo_Espera_Display
            End Get
        End Property

        Public ReadOnly Property Homolog_TipoBalanzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomolog_TipoBalanza
            End Get
        End Property

        Public ReadOnly Property Homolog_COM_NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomolog_COM_Numero
            End Get
        End Property

        Public ReadOnly Property Homolog_COM_VelocidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomolog_COM_Velocidad
            End Get
        End Property

        Public ReadOnly Property Homolog_Ext_PesoMax1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomolog_Ext_PesoMax1
            End Get
        End Property

        Public ReadOnly Property Homolog_Ext_PesoMax2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomolog_Ext_PesoMax2
            End Get
        End Property

        Public ReadOnly Property Homolog_Ext_PesoMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomolog_Ext_PesoMin
            End Get
        End Property

        Public ReadOnly Property Homolog_Ext_Escalon1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomolog_Ext_Escalon1
            End Get
        End Property

        Public ReadOnly Property Homolog_Ext_Escalon2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomolog_Ext_Escalon2
            End Get
        End Property

        Public ReadOnly Property Homolog_Ext_TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomolog_Ext_Tara
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_BalanzasRow
            Get
                Return CType(Me.Rows(index),Config_BalanzasRow)
            End Get
        End Property

        Public Event Config_BalanzasRowChanging As Config_BalanzasRowChangeEventHandler

        Public Event Config_BalanzasRowChanged As Config_BalanzasRowChangeEventHandler

        Public Event Config_BalanzasRowDeleting As Config_BalanzasRowChangeEventHandler

        Public Event Config_BalanzasRowDeleted As Config_BalanzasRowChangeEventHandler

        Public Overloads Sub AddConfig_BalanzasRow(ByVal row As Config_BalanzasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_BalanzasRow(ByVal Terminal As Decimal, ByVal Num_Balanza As Integer, ByVal Num_Puerto As Decimal, ByVal Digito_Inicial_Activacion As Decimal, ByVal Digito_Final_Activacion As Decimal, ByVal Cadena_Activacion As String, ByVal Digito_Inicial_Unidades As Decimal, ByVal Digito_Final_Unidades As Decimal, ByVal Digito_Inicial_Articulo As Decimal, ByVal Digito_Final_Articulos As Decimal, ByVal Digito_Inicial_Importe As Decimal, ByVal Digito_Final_Importe As Decimal, ByVal Gramos_kilos As Decimal, ByVal PFN_Tipo As Integer, ByVal PFN_Identificador As String, ByVal Fichero_Tipo_Balanza As Integer, ByVal Fichero_Ruta As String, ByVal Fichero_PLU_Comentario As Decimal, ByVal Fichero_PLU_Generico As Decimal, ByVal Digito_Inicial_Activacion2 As Decimal, ByVal Digito_Final_Activacion2 As Decimal, ByVal Cadena_Activacion2 As String, ByVal Digito_Inicial_Unidades2 As Decimal, ByVal Digito_Final_Unidades2 As Decimal, ByVal Digito_Inicial_Articulo2 As Decimal, ByVal Digito_Final_Articulo2 As Decimal, ByVal Digito_Inicial_Importe2 As Decimal, ByVal Digito_Final_Importe2 As Decimal, ByVal Gramos_kilos2 As Decimal, ByVal Digito_Inicial_Activacion3 As Decimal, ByVal Digito_Final_Activacion3 As Decimal, ByVal Cadena_Activacion3 As String, ByVal Digito_Inicial_Unidades3 As Decimal, ByVal Digito_Final_Unidades3 As Decimal, ByVal Digito_Inicial_Articulo3 As Decimal, ByVal Digito_Final_Articulo3 As Decimal, ByVal Digito_Inicial_Importe3 As Decimal, ByVal Digito_Final_Importe3 As Decimal, ByVal Gramos_kilos3 As Decimal, ByVal Puerto_Epelsa As String, ByVal Tipo_Balanza_Enlazada As Integer, ByVal Fichero_BorrarDespuesdeLeer_Receptor As Boolean, ByVal Fichero_CadenaActivacion_Emisor As Decimal, ByVal Fichero_CadenaActivacion_Receptor As Decimal, ByVal Fichero_Tipo_Balanza_Emisor As Integer, ByVal Fichero_Ruta_Emisor As String, ByVal AvisarPeso1kg As Boolean, ByVal Digitos_Plu_FicheroDibal As Decimal, ByVal Ruta_Ipesa As String, ByVal Tiempo_Espera_Display As Integer, ByVal Homolog_TipoBalanza As Integer, ByVal Homolog_COM_Numero As Integer, ByVal Homolog_COM_Velocidad As Integer, ByVal Homolog_Ext_PesoMax1 As Integer, ByVal Homolog_Ext_PesoMax2 As Integer, ByVal Homolog_Ext_PesoMin As Integer, ByVal Homolog_Ext_Escalon1 As Integer, ByVal Homolog_Ext_Escalon2 As Integer, ByVal Homolog_Ext_Tara As Integer) As Config_BalanzasRow
            Dim rowConfig_BalanzasRow As Config_BalanzasRow = CType(Me.NewRow,Config_BalanzasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Num_Balanza, Num_Puerto, Digito_Inicial_Activacion, Digito_Final_Activacion, Cadena_Activacion, Digito_Inicial_Unidades, Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos, Digito_Inicial_Importe, Digito_Final_Importe, Gramos_kilos, PFN_Tipo, PFN_Identificador, Fichero_Tipo_Balanza, Fichero_Ruta, Fichero_PLU_Comentario, Fichero_PLU_Generico, Digito_Inicial_Activacion2, Digito_Final_Activacion2, Cadena_Activacion2, Digito_Inicial_Unidades2, Digito_Final_Unidades2, Digito_Inicial_Articulo2, Digito_Final_Articulo2, Digito_Inicial_Importe2, Digito_Final_Importe2, Gramos_kilos2, Digito_Inicial_Activacion3, Digito_Final_Activacion3, Cadena_Activacion3, Digito_Inicial_Unidades3, Digito_Final_Unidades3, Digito_Inicial_Articulo3, Digito_Final_Articulo3, Digito_Inicial_Importe3, Digito_Final_Importe3, Gramos_kilos3, Puerto_Epelsa, Tipo_Balanza_Enlazada, Fichero_BorrarDespuesdeLeer_Receptor, Fichero_CadenaActivacion_Emisor, Fichero_CadenaActivacion_Receptor, Fichero_Tipo_Balanza_Emisor, Fichero_Ruta_Emisor, AvisarPeso1kg, Digitos_Plu_FicheroDibal, Ruta_Ipesa, Tiempo_Espera_Display, Homolog_TipoBalanza, Homolog_COM_Numero, Homolog_COM_Velocidad, Homolog_Ext_PesoMax1, Homolog_Ext_PesoMax2, Homolog_Ext_PesoMin, Homolog_Ext_Escalon1, Homolog_Ext_Escalon2, Homolog_Ext_Tara}
            rowConfig_BalanzasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_BalanzasRow)
            Return rowConfig_BalanzasRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_BalanzasRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_BalanzasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_BalanzasDataTable = CType(MyBase.Clone,Config_BalanzasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_BalanzasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNum_Balanza = MyBase.Columns("Num_Balanza")
            Me.columnNum_Puerto = MyBase.Columns("Num_Puerto")
            Me.columnDigito_Inicial_Activacion = MyBase.Columns("Digito_Inicial_Activacion")
            Me.columnDigito_Final_Activacion = MyBase.Columns("Digito_Final_Activacion")
            Me.columnCadena_Activacion = MyBase.Columns("Cadena_Activacion")
            Me.columnDigito_Inicial_Unidades = MyBase.Columns("Digito_Inicial_Unidades")
            Me.columnDigito_Final_Unidades = MyBase.Columns("Digito_Final_Unidades")
            Me.columnDigito_Inicial_Articulo = MyBase.Columns("Digito_Inicial_Articulo")
            Me.columnDigito_Final_Articulos = MyBase.Columns("Digito_Final_Articulos")
            Me.columnDigito_Inicial_Importe = MyBase.Columns("Digito_Inicial_Importe")
            Me.columnDigito_Final_Importe = MyBase.Columns("Digito_Final_Importe")
            Me.columnGramos_kilos = MyBase.Columns("Gramos_kilos")
            Me.columnPFN_Tipo = MyBase.Columns("PFN_Tipo")
            Me.columnPFN_Identificador = MyBase.Columns("PFN_Identificador")
            Me.columnFichero_Tipo_Balanza = MyBase.Columns("Fichero_Tipo_Balanza")
            Me.columnFichero_Ruta = MyBase.Columns("Fichero_Ruta")
            Me.columnFichero_PLU_Comentario = MyBase.Columns("Fichero_PLU_Comentario")
            Me.columnFichero_PLU_Generico = MyBase.Columns("Fichero_PLU_Generico")
            Me.columnDigito_Inicial_Activacion2 = MyBase.Columns("Digito_Inicial_Activacion2")
            Me.columnDigito_Final_Activacion2 = MyBase.Columns("Digito_Final_Activacion2")
            Me.columnCadena_Activacion2 = MyBase.Columns("Cadena_Activacion2")
            Me.columnDigito_Inicial_Unidades2 = MyBase.Columns("Digito_Inicial_Unidades2")
            Me.columnDigito_Final_Unidades2 = MyBase.Columns("Digito_Final_Unidades2")
            Me.columnDigito_Inicial_Articulo2 = MyBase.Columns("Digito_Inicial_Articulo2")
            Me.columnDigito_Final_Articulo2 = MyBase.Columns("Digito_Final_Articulo2")
            Me.columnDigito_Inicial_Importe2 = MyBase.Columns("Digito_Inicial_Importe2")
            Me.columnDigito_Final_Importe2 = MyBase.Columns("Digito_Final_Importe2")
            Me.columnGramos_kilos2 = MyBase.Columns("Gramos_kilos2")
            Me.columnDigito_Inicial_Activacion3 = MyBase.Columns("Digito_Inicial_Activacion3")
            Me.columnDigito_Final_Activacion3 = MyBase.Columns("Digito_Final_Activacion3")
            Me.columnCadena_Activacion3 = MyBase.Columns("Cadena_Activacion3")
            Me.columnDigito_Inicial_Unidades3 = MyBase.Columns("Digito_Inicial_Unidades3")
            Me.columnDigito_Final_Unidades3 = MyBase.Columns("Digito_Final_Unidades3")
            Me.columnDigito_Inicial_Articulo3 = MyBase.Columns("Digito_Inicial_Articulo3")
            Me.columnDigito_Final_Articulo3 = MyBase.Columns("Digito_Final_Articulo3")
            Me.columnDigito_Inicial_Importe3 = MyBase.Columns("Digito_Inicial_Importe3")
            Me.columnDigito_Final_Importe3 = MyBase.Columns("Digito_Final_Importe3")
            Me.columnGramos_kilos3 = MyBase.Columns("Gramos_kilos3")
            Me.columnPuerto_Epelsa = MyBase.Columns("Puerto_Epelsa")
            Me.columnTipo_Balanza_Enlazada = MyBase.Columns("Tipo_Balanza_Enlazada")
            Me.columnFichero_BorrarDespuesdeLeer_Receptor = MyBase.Columns("Fichero_BorrarDespuesdeLeer_Receptor")
            Me.columnFichero_CadenaActivacion_Emisor = MyBase.Columns("Fichero_CadenaActivacion_Emisor")
            Me.columnFichero_CadenaActivacion_Receptor = MyBase.Columns("Fichero_CadenaActivacion_Receptor")
            Me.columnFichero_Tipo_Balanza_Emisor = MyBase.Columns("Fichero_Tipo_Balanza_Emisor")
            Me.columnFichero_Ruta_Emisor = MyBase.Columns("Fichero_Ruta_Emisor")
            Me.columnAvisarPeso1kg = MyBase.Columns("AvisarPeso1kg")
            Me.columnDigitos_Plu_FicheroDibal = MyBase.Columns("Digitos_Plu_FicheroDibal")
            Me.columnRuta_Ipesa = MyBase.Columns("Ruta_Ipesa")
            Me.columnTiempo_Espera_Display = MyBase.Columns("Tiempo_Espera_Display")
            Me.columnHomolog_TipoBalanza = MyBase.Columns("Homolog_TipoBalanza")
            Me.columnHomolog_COM_Numero = MyBase.Columns("Homolog_COM_Numero")
            Me.columnHomolog_COM_Velocidad = MyBase.Columns("Homolog_COM_Velocidad")
            Me.columnHomolog_Ext_PesoMax1 = MyBase.Columns("Homolog_Ext_PesoMax1")
            Me.columnHomolog_Ext_PesoMax2 = MyBase.Columns("Homolog_Ext_PesoMax2")
            Me.columnHomolog_Ext_PesoMin = MyBase.Columns("Homolog_Ext_PesoMin")
            Me.columnHomolog_Ext_Escalon1 = MyBase.Columns("Homolog_Ext_Escalon1")
            Me.columnHomolog_Ext_Escalon2 = MyBase.Columns("Homolog_Ext_Escalon2")
            Me.columnHomolog_Ext_Tara = MyBase.Columns("Homolog_Ext_Tara")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNum_Balanza = New Global.System.Data.DataColumn("Num_Balanza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Balanza)
            Me.columnNum_Puerto = New Global.System.Data.DataColumn("Num_Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Puerto)
            Me.columnDigito_Inicial_Activacion = New Global.System.Data.DataColumn("Digito_Inicial_Activacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Activacion)
            Me.columnDigito_Final_Activacion = New Global.System.Data.DataColumn("Digito_Final_Activacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Activacion)
            Me.columnCadena_Activacion = New Global.System.Data.DataColumn("Cadena_Activacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena_Activacion)
            Me.columnDigito_Inicial_Unidades = New Global.System.Data.DataColumn("Digito_Inicial_Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Unidades)
            Me.columnDigito_Final_Unidades = New Global.System.Data.DataColumn("Digito_Final_Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Unidades)
            Me.columnDigito_Inicial_Articulo = New Global.System.Data.DataColumn("Digito_Inicial_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Articulo)
            Me.columnDigito_Final_Articulos = New Global.System.Data.DataColumn("Digito_Final_Articulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Articulos)
            Me.columnDigito_Inicial_Importe = New Global.System.Data.DataColumn("Digito_Inicial_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Importe)
            Me.columnDigito_Final_Importe = New Global.System.Data.DataColumn("Digito_Final_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Importe)
            Me.columnGramos_kilos = New Global.System.Data.DataColumn("Gramos_kilos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGramos_kilos)
            Me.columnPFN_Tipo = New Global.System.Data.DataColumn("PFN_Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFN_Tipo)
            Me.columnPFN_Identificador = New Global.System.Data.DataColumn("PFN_Identificador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFN_Identificador)
            Me.columnFichero_Tipo_Balanza = New Global.System.Data.DataColumn("Fichero_Tipo_Balanza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero_Tipo_Balanza)
            Me.columnFichero_Ruta = New Global.System.Data.DataColumn("Fichero_Ruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero_Ruta)
            Me.columnFichero_PLU_Comentario = New Global.System.Data.DataColumn("Fichero_PLU_Comentario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero_PLU_Comentario)
            Me.columnFichero_PLU_Generico = New Global.System.Data.DataColumn("Fichero_PLU_Generico", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero_PLU_Generico)
            Me.columnDigito_Inicial_Activacion2 = New Global.System.Data.DataColumn("Digito_Inicial_Activacion2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Activacion2)
            Me.columnDigito_Final_Activacion2 = New Global.System.Data.DataColumn("Digito_Final_Activacion2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Activacion2)
            Me.columnCadena_Activacion2 = New Global.System.Data.DataColumn("Cadena_Activacion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena_Activacion2)
            Me.columnDigito_Inicial_Unidades2 = New Global.System.Data.DataColumn("Digito_Inicial_Unidades2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Unidades2)
            Me.columnDigito_Final_Unidades2 = New Global.System.Data.DataColumn("Digito_Final_Unidades2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Unidades2)
            Me.columnDigito_Inicial_Articulo2 = New Global.System.Data.DataColumn("Digito_Inicial_Articulo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Articulo2)
            Me.columnDigito_Final_Articulo2 = New Global.System.Data.DataColumn("Digito_Final_Articulo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Articulo2)
            Me.columnDigito_Inicial_Importe2 = New Global.System.Data.DataColumn("Digito_Inicial_Importe2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Importe2)
            Me.columnDigito_Final_Importe2 = New Global.System.Data.DataColumn("Digito_Final_Importe2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Importe2)
            Me.columnGramos_kilos2 = New Global.System.Data.DataColumn("Gramos_kilos2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGramos_kilos2)
            Me.columnDigito_Inicial_Activacion3 = New Global.System.Data.DataColumn("Digito_Inicial_Activacion3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Activacion3)
            Me.columnDigito_Final_Activacion3 = New Global.System.Data.DataColumn("Digito_Final_Activacion3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Activacion3)
            Me.columnCadena_Activacion3 = New Global.System.Data.DataColumn("Cadena_Activacion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena_Activacion3)
            Me.columnDigito_Inicial_Unidades3 = New Global.System.Data.DataColumn("Digito_Inicial_Unidades3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Unidades3)
            Me.columnDigito_Final_Unidades3 = New Global.System.Data.DataColumn("Digito_Final_Unidades3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Unidades3)
            Me.columnDigito_Inicial_Articulo3 = New Global.System.Data.DataColumn("Digito_Inicial_Articulo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Articulo3)
            Me.columnDigito_Final_Articulo3 = New Global.System.Data.DataColumn("Digito_Final_Articulo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Articulo3)
            Me.columnDigito_Inicial_Importe3 = New Global.System.Data.DataColumn("Digito_Inicial_Importe3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Importe3)
            Me.columnDigito_Final_Importe3 = New Global.System.Data.DataColumn("Digito_Final_Importe3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Importe3)
            Me.columnGramos_kilos3 = New Global.System.Data.DataColumn("Gramos_kilos3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGramos_kilos3)
            Me.columnPuerto_Epelsa = New Global.System.Data.DataColumn("Puerto_Epelsa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto_Epelsa)
            Me.columnTipo_Balanza_Enlazada = New Global.System.Data.DataColumn("Tipo_Balanza_Enlazada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Balanza_Enlazada)
            Me.columnFichero_BorrarDespuesdeLeer_Receptor = New Global.System.Data.DataColumn("Fichero_BorrarDespuesdeLeer_Receptor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero_BorrarDespuesdeLeer_Receptor)
            Me.columnFichero_CadenaActivacion_Emisor = New Global.System.Data.DataColumn("Fichero_CadenaActivacion_Emisor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero_CadenaActivacion_Emisor)
            Me.columnFichero_CadenaActivacion_Receptor = New Global.System.Data.DataColumn("Fichero_CadenaActivacion_Receptor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero_CadenaActivacion_Receptor)
            Me.columnFichero_Tipo_Balanza_Emisor = New Global.System.Data.DataColumn("Fichero_Tipo_Balanza_Emisor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero_Tipo_Balanza_Emisor)
            Me.columnFichero_Ruta_Emisor = New Global.System.Data.DataColumn("Fichero_Ruta_Emisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero_Ruta_Emisor)
            Me.columnAvisarPeso1kg = New Global.System.Data.DataColumn("AvisarPeso1kg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisarPeso1kg)
            Me.columnDigitos_Plu_FicheroDibal = New Global.System.Data.DataColumn("Digitos_Plu_FicheroDibal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitos_Plu_FicheroDibal)
            Me.columnRuta_Ipesa = New Global.System.Data.DataColumn("Ruta_Ipesa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Ipesa)
            Me.columnTiempo_Espera_Display = New Global.System.Data.DataColumn("Tiempo_Espera_Display", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempo_Espera_Display)
            Me.columnHomolog_TipoBalanza = New Global.System.Data.DataColumn("Homolog_TipoBalanza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomolog_TipoBalanza)
            Me.columnHomolog_COM_Numero = New Global.System.Data.DataColumn("Homolog_COM_Numero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomolog_COM_Numero)
            Me.columnHomolog_COM_Velocidad = New Global.System.Data.DataColumn("Homolog_COM_Velocidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomolog_COM_Velocidad)
            Me.columnHomolog_Ext_PesoMax1 = New Global.System.Data.DataColumn("Homolog_Ext_PesoMax1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomolog_Ext_PesoMax1)
            Me.columnHomolog_Ext_PesoMax2 = New Global.System.Data.DataColumn("Homolog_Ext_PesoMax2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomolog_Ext_PesoMax2)
            Me.columnHomolog_Ext_PesoMin = New Global.System.Data.DataColumn("Homolog_Ext_PesoMin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomolog_Ext_PesoMin)
            Me.columnHomolog_Ext_Escalon1 = New Global.System.Data.DataColumn("Homolog_Ext_Escalon1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomolog_Ext_Escalon1)
            Me.columnHomolog_Ext_Escalon2 = New Global.System.Data.DataColumn("Homolog_Ext_Escalon2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomolog_Ext_Escalon2)
            Me.columnHomolog_Ext_Tara = New Global.System.Data.DataColumn("Homolog_Ext_Tara", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomolog_Ext_Tara)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_BalanzasRow() As Config_BalanzasRow
            Return CType(Me.NewRow,Config_BalanzasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_BalanzasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_BalanzasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_BalanzasRowChanged(Me, New Config_BalanzasRowChangeEvent(CType(e.Row,Config_BalanzasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_BalanzasRowChanging(Me, New Config_BalanzasRowChangeEvent(CType(e.Row,Config_BalanzasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_BalanzasRowDeleted(Me, New Config_BalanzasRowChangeEvent(CType(e.Row,Config_BalanzasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_BalanzasRowDeleting(Me, New Config_BalanzasRowChangeEvent(CType(e.Row,Config_BalanzasRow), e.Action))
        End Sub

        Public Sub RemoveConfig_BalanzasRow(ByVal row As Config_BalanzasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_BalanzasRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Balanzas As Config_BalanzasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Balanzas = CType(Me.Table,Config_BalanzasDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Balanza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Num_BalanzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Balanza' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Num_BalanzaColumn) = value
            End Set
        End Property

        Public Property Num_Puerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Num_PuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Puerto' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Num_PuertoColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Activacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_ActivacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Activacion' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_ActivacionColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Activacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_ActivacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Activacion' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_ActivacionColumn) = value
            End Set
        End Property

        Public Property Cadena_Activacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Cadena_ActivacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena_Activacion' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Cadena_ActivacionColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Unidades' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_UnidadesColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Unidades' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_UnidadesColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Articulo' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_ArticuloColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Articulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_ArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Articulos' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_ArticulosColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Importe' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_ImporteColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Importe' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_ImporteColumn) = value
            End Set
        End Property

        Public Property Gramos_kilos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Gramos_kilosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gramos_kilos' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Gramos_kilosColumn) = value
            End Set
        End Property

        Public Property PFN_Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.PFN_TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PFN_Tipo' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.PFN_TipoColumn) = value
            End Set
        End Property

        Public Property PFN_Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.PFN_IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PFN_Identificador' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.PFN_IdentificadorColumn) = value
            End Set
        End Property

        Public Property Fichero_Tipo_Balanza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Fichero_Tipo_BalanzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero_Tipo_Balanza' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Fichero_Tipo_BalanzaColumn) = value
            End Set
        End Property

        Public Property Fichero_Ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Fichero_RutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero_Ruta' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Fichero_RutaColumn) = value
            End Set
        End Property

        Public Property Fichero_PLU_Comentario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Fichero_PLU_ComentarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero_PLU_Comentario' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Fichero_PLU_ComentarioColumn) = value
            End Set
        End Property

        Public Property Fichero_PLU_Generico() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Fichero_PLU_GenericoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero_PLU_Generico' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Fichero_PLU_GenericoColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Activacion2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_Activacion2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Activacion2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_Activacion2Column) = value
            End Set
        End Property

        Public Property Digito_Final_Activacion2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_Activacion2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Activacion2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_Activacion2Column) = value
            End Set
        End Property

        Public Property Cadena_Activacion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Cadena_Activacion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena_Activacion2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Cadena_Activacion2Column) = value
            End Set
        End Property

        Public Property Digito_Inicial_Unidades2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_Unidades2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Unidades2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_Unidades2Column) = value
            End Set
        End Property

        Public Property Digito_Final_Unidades2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_Unidades2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Unidades2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_Unidades2Column) = value
            End Set
        End Property

        Public Property Digito_Inicial_Articulo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_Articulo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Articulo2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_Articulo2Column) = value
            End Set
        End Property

        Public Property Digito_Final_Articulo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_Articulo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Articulo2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_Articulo2Column) = value
            End Set
        End Property

        Public Property Digito_Inicial_Importe2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_Importe2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Importe2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_Importe2Column) = value
            End Set
        End Property

        Public Property Digito_Final_Importe2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_Importe2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Importe2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_Importe2Column) = value
            End Set
        End Property

        Public Property Gramos_kilos2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Gramos_kilos2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gramos_kilos2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Gramos_kilos2Column) = value
            End Set
        End Property

        Public Property Digito_Inicial_Activacion3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_Activacion3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Activacion3' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_Activacion3Column) = value
            End Set
        End Property

        Public Property Digito_Final_Activacion3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_Activacion3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Activacion3' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_Activacion3Column) = value
            End Set
        End Property

        Public Property Cadena_Activacion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Cadena_Activacion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena_Activacion3' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Cadena_Activacion3Column) = value
            End Set
        End Property

        Public Property Digito_Inicial_Unidades3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_Unidades3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Unidades3' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_Unidades3Column) = value
            End Set
        End Property

        Public Property Digito_Final_Unidades3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_Unidades3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Unidades3' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_Unidades3Column) = value
            End Set
        End Property

        Public Property Digito_Inicial_Articulo3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_Articulo3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Articulo3' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_Articulo3Column) = value
            End Set
        End Property

        Public Property Digito_Final_Articulo3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_Articulo3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Articulo3' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_Articulo3Column) = value
            End Set
        End Property

        Public Property Digito_Inicial_Importe3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Inicial_Importe3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Importe3' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Inicial_Importe3Column) = value
            End Set
        End Property

        Public Property Digito_Final_Importe3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digito_Final_Importe3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Importe3' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digito_Final_Importe3Column) = value
            End Set
        End Property

        Public Property Gramos_kilos3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Gramos_kilos3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gramos_kilos3' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Gramos_kilos3Column) = value
            End Set
        End Property

        Public Property Puerto_Epelsa() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Puerto_EpelsaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto_Epelsa' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Puerto_EpelsaColumn) = value
            End Set
        End Property

        Public Property Tipo_Balanza_Enlazada() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Tipo_Balanza_EnlazadaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Balanza_Enlazada' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Tipo_Balanza_EnlazadaColumn) = value
            End Set
        End Property

        Public Property Fichero_BorrarDespuesdeLeer_Receptor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Fichero_BorrarDespuesdeLeer_ReceptorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero_BorrarDespuesdeLeer_Receptor' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Fichero_BorrarDespuesdeLeer_ReceptorColumn) = value
            End Set
        End Property

        Public Property Fichero_CadenaActivacion_Emisor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Fichero_CadenaActivacion_EmisorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero_CadenaActivacion_Emisor' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Fichero_CadenaActivacion_EmisorColumn) = value
            End Set
        End Property

        Public Property Fichero_CadenaActivacion_Receptor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Fichero_CadenaActivacion_ReceptorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero_CadenaActivacion_Receptor' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Fichero_CadenaActivacion_ReceptorColumn) = value
            End Set
        End Property

        Public Property Fichero_Tipo_Balanza_Emisor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Fichero_Tipo_Balanza_EmisorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero_Tipo_Balanza_Emisor' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Fichero_Tipo_Balanza_EmisorColumn) = value
            End Set
        End Property

        Public Property Fichero_Ruta_Emisor() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Fichero_Ruta_EmisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fichero_Ruta_Emisor' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Fichero_Ruta_EmisorColumn) = value
            End Set
        End Property

        Public Property AvisarPeso1kg() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.AvisarPeso1kgColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisarPeso1kg' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.AvisarPeso1kgColumn) = value
            End Set
        End Property

        Public Property Digitos_Plu_FicheroDibal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Digitos_Plu_FicheroDibalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digitos_Plu_FicheroDibal' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Digitos_Plu_FicheroDibalColumn) = value
            End Set
        End Property

        Public Property Ruta_Ipesa() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Ruta_IpesaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Ipesa' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Ruta_IpesaColumn) = value
            End Set
        End Property

        Public Property Tiempo_Espera_Display() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Tiempo_Espera_DisplayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tiempo_Espera_Display' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Tiempo_Espera_DisplayColumn) = value
            End Set
        End Property

        Public Property Homolog_TipoBalanza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Homolog_TipoBalanzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Homolog_TipoBalanza' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Homolog_TipoBalanzaColumn) = value
            End Set
        End Property

        Public Property Homolog_COM_Numero() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Homolog_COM_NumeroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Homolog_COM_Numero' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Homolog_COM_NumeroColumn) = value
            End Set
        End Property

        Public Property Homolog_COM_Velocidad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Homolog_COM_VelocidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Homolog_COM_Velocidad' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Homolog_COM_VelocidadColumn) = value
            End Set
        End Property

        Public Property Homolog_Ext_PesoMax1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Homolog_Ext_PesoMax1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Homolog_Ext_PesoMax1' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Homolog_Ext_PesoMax1Column) = value
            End Set
        End Property

        Public Property Homolog_Ext_PesoMax2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Homolog_Ext_PesoMax2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Homolog_Ext_PesoMax2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Homolog_Ext_PesoMax2Column) = value
            End Set
        End Property

        Public Property Homolog_Ext_PesoMin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Homolog_Ext_PesoMinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Homolog_Ext_PesoMin' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Homolog_Ext_PesoMinColumn) = value
            End Set
        End Property

        Public Property Homolog_Ext_Escalon1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Homolog_Ext_Escalon1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Homolog_Ext_Escalon1' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Homolog_Ext_Escalon1Column) = value
            End Set
        End Property

        Public Property Homolog_Ext_Escalon2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Homolog_Ext_Escalon2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Homolog_Ext_Escalon2' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Homolog_Ext_Escalon2Column) = value
            End Set
        End Property

        Public Property Homolog_Ext_Tara() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Balanzas.Homolog_Ext_TaraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Homolog_Ext_Tara' in table 'Config_Balanzas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Balanzas.Homolog_Ext_TaraColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Balanzas.TerminalColumn)
        End Function
    End Class

    Public Class Config_BalanzasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_BalanzasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_BalanzasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_BalanzasRow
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
