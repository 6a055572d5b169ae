Option Strict Off
Option Explicit On

' Typed DataSet DsDepartamentos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsDepartamentos
    Inherits Global.System.Data.DataSet

    Private tableDepartamentos As DepartamentosDataTable

    Private tableDepartamentos_Idiomas_Vending As Departamentos_Idiomas_VendingDataTable
    Private tableDepartamentosAsociados As DepartamentosAsociadosDataTable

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
    Public ReadOnly Property Departamentos() As DepartamentosDataTable
        Get
            Return Me.tableDepartamentos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Departamentos_Idiomas_Vending() As Departamentos_Idiomas_VendingDataTable
        Get
            Return Me.tableDepartamentos_Idiomas_Vending
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DepartamentosAsociados() As DepartamentosAsociadosDataTable
        Get
            Return Me.tableDepartamentosAsociados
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
        Dim cln As DsDepartamentos = CType(MyBase.Clone,DsDepartamentos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDepartamentos = CType(MyBase.Tables("Departamentos"),DepartamentosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepartamentos) Is Nothing) Then
                Me.tableDepartamentos.InitVars
            End If
        End If
        Me.tableDepartamentos_Idiomas_Vending = CType(MyBase.Tables("Departamentos_Idiomas_Vending"),Departamentos_Idiomas_VendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepartamentos_Idiomas_Vending) Is Nothing) Then
                Me.tableDepartamentos_Idiomas_Vending.InitVars
            End If
        End If
        Me.tableDepartamentosAsociados = CType(MyBase.Tables("DepartamentosAsociados"),DepartamentosAsociadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDepartamentosAsociados) Is Nothing) Then
                Me.tableDepartamentosAsociados.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsDepartamentos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDepartamentos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDepartamentos = New DepartamentosDataTable()
        MyBase.Tables.Add(Me.tableDepartamentos)
        Me.tableDepartamentos_Idiomas_Vending = New Departamentos_Idiomas_VendingDataTable()
        MyBase.Tables.Add(Me.tableDepartamentos_Idiomas_Vending)
        Me.tableDepartamentosAsociados = New DepartamentosAsociadosDataTable()
        MyBase.Tables.Add(Me.tableDepartamentosAsociados)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DepartamentosRowChangeEventHandler(ByVal sender As Object, ByVal e As DepartamentosRowChangeEvent)

    Public Delegate Sub Departamentos_Idiomas_VendingRowChangeEventHandler(ByVal sender As Object, ByVal e As Departamentos_Idiomas_VendingRowChangeEvent)

    Partial Public Class DepartamentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DepartamentosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn

        Private columnRuta_Grafico As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin1 As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin2 As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin3 As Global.System.Data.DataColumn

        Private columnNivel_Impresion As Global.System.Data.DataColumn

        Private columnTipo_Agrupacion_General As Global.System.Data.DataColumn

        Private columnColor_Fondo As Global.System.Data.DataColumn

        Private columnColor_Letra As Global.System.Data.DataColumn

        Private columnCon_SubDepartamentos As Global.System.Data.DataColumn

        Private columnRuta_Imagen_Carta As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma1 As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma2 As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma3 As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma4 As Global.System.Data.DataColumn

        Private columnTipoCarta As Global.System.Data.DataColumn

        Private columnTamanyo_PLUs As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin1_Vending As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin2_Vending As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin3_Vending As Global.System.Data.DataColumn

        Private columnRuta_Grafico_Vending As Global.System.Data.DataColumn

        Private columnColor_Fondo_Vending As Global.System.Data.DataColumn

        Private columnColor_Letra1_Vending As Global.System.Data.DataColumn

        Private columnAdaptar_Articulos_EnPantalla_Vending As Global.System.Data.DataColumn

        Private columnTamanyo_PLUS_Vending As Global.System.Data.DataColumn

        Private columnColor_Fondo_Vending_Packs As Global.System.Data.DataColumn

        Private columnColor_Letra1_Vending_Packs As Global.System.Data.DataColumn

        Private columnKeyWords As Global.System.Data.DataColumn

        Private columnRutaGrafico_SyleNex As Global.System.Data.DataColumn

        Private columnColor_Borde_Vending As Global.System.Data.DataColumn

        Private columnColor_Borde_Vending_Packs As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Departamentos"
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

        Public ReadOnly Property Descripcion_AbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Abreviada
            End Get
        End Property

        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin1
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin2
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin3
            End Get
        End Property

        Public ReadOnly Property Nivel_ImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel_Impresion
            End Get
        End Property

        Public ReadOnly Property Tipo_Agrupacion_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion_General
            End Get
        End Property

        Public ReadOnly Property Color_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_LetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra
            End Get
        End Property

        Public ReadOnly Property Con_SubDepartamentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_SubDepartamentos
            End Get
        End Property

        Public ReadOnly Property Ruta_Imagen_CartaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Imagen_Carta
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma1
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma4
            End Get
        End Property

        Public ReadOnly Property TipoCartaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCarta
            End Get
        End Property

        Public ReadOnly Property Tamanyo_PLUsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyo_PLUs
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin1_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin1_Vending
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin2_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin2_Vending
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin3_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin3_Vending
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Letra1_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra1_Vending
            End Get
        End Property

        Public ReadOnly Property Adaptar_Articulos_EnPantalla_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdaptar_Articulos_EnPantalla_Vending
            End Get
        End Property

        Public ReadOnly Property Tamanyo_PLUS_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyo_PLUS_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_Vending_PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Vending_Packs
            End Get
        End Property

        Public ReadOnly Property Color_Letra1_Vending_PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra1_Vending_Packs
            End Get
        End Property

        Public ReadOnly Property KeyWordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyWords
            End Get
        End Property

        Public ReadOnly Property RutaGrafico_SyleNexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaGrafico_SyleNex
            End Get
        End Property

        Public ReadOnly Property Color_Borde_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Borde_Vending
            End Get
        End Property

        Public ReadOnly Property Color_Borde_Vending_PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Borde_Vending_Packs
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DepartamentosRow
            Get
                Return CType(Me.Rows(index),DepartamentosRow)
            End Get
        End Property

        Public Event DepartamentosRowChanging As DepartamentosRowChangeEventHandler

        Public Event DepartamentosRowChanged As DepartamentosRowChangeEventHandler

        Public Event DepartamentosRowDeleting As DepartamentosRowChangeEventHandler

        Public Event DepartamentosRowDeleted As DepartamentosRowChangeEventHandler

        Public Overloads Sub AddDepartamentosRow(ByVal row As DepartamentosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDepartamentosRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Descripcion_Abreviada As String, ByVal Ruta_Grafico As String, ByVal Desc_Grafico_Lin1 As String, ByVal Desc_Grafico_Lin2 As String, ByVal Desc_Grafico_Lin3 As String, ByVal Nivel_Impresion As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Color_Fondo As Integer, ByVal Color_Letra As Integer, ByVal Con_SubDepartamentos As Boolean, ByVal Ruta_Imagen_Carta As String, ByVal Descripcion_Idioma1 As String, ByVal Descripcion_Idioma2 As String, ByVal Descripcion_Idioma3 As String, ByVal Descripcion_Idioma4 As String, ByVal TipoCarta As Decimal, ByVal Tamanyo_PLUs As Decimal, ByVal Desc_Grafico_Lin1_Vending As String, ByVal Desc_Grafico_Lin2_Vending As String, ByVal Desc_Grafico_Lin3_Vending As String, ByVal Ruta_Grafico_Vending As String, ByVal Color_Fondo_Vending As Integer, ByVal Color_Letra1_Vending As Integer, ByVal Adaptar_Articulos_EnPantalla_Vending As Boolean, ByVal Tamanyo_PLUS_Vending As Decimal, ByVal Color_Fondo_Vending_Packs As Integer, ByVal Color_Letra1_Vending_Packs As Integer, ByVal KeyWords As String, ByVal RutaGrafico_SyleNex As String, ByVal Color_Borde_Vending As Integer, ByVal Color_Borde_Vending_Packs As Integer) As DepartamentosRow
            Dim rowDepartamentosRow As DepartamentosRow = CType(Me.NewRow,DepartamentosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Descripcion_Abreviada, Ruta_Grafico, Desc_Grafico_Lin1, Desc_Grafico_Lin2, Desc_Grafico_Lin3, Nivel_Impresion, Tipo_Agrupacion_General, Color_Fondo, Color_Letra, Con_SubDepartamentos, Ruta_Imagen_Carta, Descripcion_Idioma1, Descripcion_Idioma2, Descripcion_Idioma3, Descripcion_Idioma4, TipoCarta, Tamanyo_PLUs, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Ruta_Grafico_Vending, Color_Fondo_Vending, Color_Letra1_Vending, Adaptar_Articulos_EnPantalla_Vending, Tamanyo_PLUS_Vending, Color_Fondo_Vending_Packs, Color_Letra1_Vending_Packs, KeyWords, RutaGrafico_SyleNex, Color_Borde_Vending, Color_Borde_Vending_Packs}
            rowDepartamentosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDepartamentosRow)
            Return rowDepartamentosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DepartamentosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DepartamentosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DepartamentosDataTable = CType(MyBase.Clone,DepartamentosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DepartamentosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion_Abreviada = MyBase.Columns("Descripcion_Abreviada")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnDesc_Grafico_Lin1 = MyBase.Columns("Desc_Grafico_Lin1")
            Me.columnDesc_Grafico_Lin2 = MyBase.Columns("Desc_Grafico_Lin2")
            Me.columnDesc_Grafico_Lin3 = MyBase.Columns("Desc_Grafico_Lin3")
            Me.columnNivel_Impresion = MyBase.Columns("Nivel_Impresion")
            Me.columnTipo_Agrupacion_General = MyBase.Columns("Tipo_Agrupacion_General")
            Me.columnColor_Fondo = MyBase.Columns("Color_Fondo")
            Me.columnColor_Letra = MyBase.Columns("Color_Letra")
            Me.columnCon_SubDepartamentos = MyBase.Columns("Con_SubDepartamentos")
            Me.columnRuta_Imagen_Carta = MyBase.Columns("Ruta_Imagen_Carta")
            Me.columnDescripcion_Idioma1 = MyBase.Columns("Descripcion_Idioma1")
            Me.columnDescripcion_Idioma2 = MyBase.Columns("Descripcion_Idioma2")
            Me.columnDescripcion_Idioma3 = MyBase.Columns("Descripcion_Idioma3")
            Me.columnDescripcion_Idioma4 = MyBase.Columns("Descripcion_Idioma4")
            Me.columnTipoCarta = MyBase.Columns("TipoCarta")
            Me.columnTamanyo_PLUs = MyBase.Columns("Tamanyo_PLUs")
            Me.columnDesc_Grafico_Lin1_Vending = MyBase.Columns("Desc_Grafico_Lin1_Vending")
            Me.columnDesc_Grafico_Lin2_Vending = MyBase.Columns("Desc_Grafico_Lin2_Vending")
            Me.columnDesc_Grafico_Lin3_Vending = MyBase.Columns("Desc_Grafico_Lin3_Vending")
            Me.columnRuta_Grafico_Vending = MyBase.Columns("Ruta_Grafico_Vending")
            Me.columnColor_Fondo_Vending = MyBase.Columns("Color_Fondo_Vending")
            Me.columnColor_Letra1_Vending = MyBase.Columns("Color_Letra1_Vending")
            Me.columnAdaptar_Articulos_EnPantalla_Vending = MyBase.Columns("Adaptar_Articulos_EnPantalla_Vending")
            Me.columnTamanyo_PLUS_Vending = MyBase.Columns("Tamanyo_PLUS_Vending")
            Me.columnColor_Fondo_Vending_Packs = MyBase.Columns("Color_Fondo_Vending_Packs")
            Me.columnColor_Letra1_Vending_Packs = MyBase.Columns("Color_Letra1_Vending_Packs")
            Me.columnKeyWords = MyBase.Columns("KeyWords")
            Me.columnRutaGrafico_SyleNex = MyBase.Columns("RutaGrafico_SyleNex")
            Me.columnColor_Borde_Vending = MyBase.Columns("Color_Borde_Vending")
            Me.columnColor_Borde_Vending_Packs = MyBase.Columns("Color_Borde_Vending_Packs")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcion_Abreviada = New Global.System.Data.DataColumn("Descripcion_Abreviada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Abreviada)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnDesc_Grafico_Lin1 = New Global.System.Data.DataColumn("Desc_Grafico_Lin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin1)
            Me.columnDesc_Grafico_Lin2 = New Global.System.Data.DataColumn("Desc_Grafico_Lin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin2)
            Me.columnDesc_Grafico_Lin3 = New Global.System.Data.DataColumn("Desc_Grafico_Lin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin3)
            Me.columnNivel_Impresion = New Global.System.Data.DataColumn("Nivel_Impresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel_Impresion)
            Me.columnTipo_Agrupacion_General = New Global.System.Data.DataColumn("Tipo_Agrupacion_General", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion_General)
            Me.columnColor_Fondo = New Global.System.Data.DataColumn("Color_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo)
            Me.columnColor_Letra = New Global.System.Data.DataColumn("Color_Letra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra)
            Me.columnCon_SubDepartamentos = New Global.System.Data.DataColumn("Con_SubDepartamentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCon_SubDepartamentos)
            Me.columnRuta_Imagen_Carta = New Global.System.Data.DataColumn("Ruta_Imagen_Carta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Imagen_Carta)
            Me.columnDescripcion_Idioma1 = New Global.System.Data.DataColumn("Descripcion_Idioma1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma1)
            Me.columnDescripcion_Idioma2 = New Global.System.Data.DataColumn("Descripcion_Idioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma2)
            Me.columnDescripcion_Idioma3 = New Global.System.Data.DataColumn("Descripcion_Idioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma3)
            Me.columnDescripcion_Idioma4 = New Global.System.Data.DataColumn("Descripcion_Idioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma4)
            Me.columnTipoCarta = New Global.System.Data.DataColumn("TipoCarta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCarta)
            Me.columnTamanyo_PLUs = New Global.System.Data.DataColumn("Tamanyo_PLUs", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanyo_PLUs)
            Me.columnDesc_Grafico_Lin1_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin1_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin1_Vending)
            Me.columnDesc_Grafico_Lin2_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin2_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin2_Vending)
            Me.columnDesc_Grafico_Lin3_Vending = New Global.System.Data.DataColumn("Desc_Grafico_Lin3_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin3_Vending)
            Me.columnRuta_Grafico_Vending = New Global.System.Data.DataColumn("Ruta_Grafico_Vending", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico_Vending)
            Me.columnColor_Fondo_Vending = New Global.System.Data.DataColumn("Color_Fondo_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Vending)
            Me.columnColor_Letra1_Vending = New Global.System.Data.DataColumn("Color_Letra1_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra1_Vending)
            Me.columnAdaptar_Articulos_EnPantalla_Vending = New Global.System.Data.DataColumn("Adaptar_Articulos_EnPantalla_Vending", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdaptar_Articulos_EnPantalla_Vending)
            Me.columnTamanyo_PLUS_Vending = New Global.System.Data.DataColumn("Tamanyo_PLUS_Vending", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanyo_PLUS_Vending)
            Me.columnColor_Fondo_Vending_Packs = New Global.System.Data.DataColumn("Color_Fondo_Vending_Packs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo_Vending_Packs)
            Me.columnColor_Letra1_Vending_Packs = New Global.System.Data.DataColumn("Color_Letra1_Vending_Packs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra1_Vending_Packs)
            Me.columnKeyWords = New Global.System.Data.DataColumn("KeyWords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyWords)
            Me.columnRutaGrafico_SyleNex = New Global.System.Data.DataColumn("RutaGrafico_SyleNex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaGrafico_SyleNex)
            Me.columnColor_Borde_Vending = New Global.System.Data.DataColumn("Color_Borde_Vending", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Borde_Vending)
            Me.columnColor_Borde_Vending_Packs = New Global.System.Data.DataColumn("Color_Borde_Vending_Packs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Borde_Vending_Packs)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewDepartamentosRow() As DepartamentosRow
            Return CType(Me.NewRow,DepartamentosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DepartamentosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DepartamentosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DepartamentosRowChanged(Me, New DepartamentosRowChangeEvent(CType(e.Row,DepartamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DepartamentosRowChanging(Me, New DepartamentosRowChangeEvent(CType(e.Row,DepartamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DepartamentosRowDeleted(Me, New DepartamentosRowChangeEvent(CType(e.Row,DepartamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DepartamentosRowDeleting(Me, New DepartamentosRowChangeEvent(CType(e.Row,DepartamentosRow), e.Action))
        End Sub

        Public Sub RemoveDepartamentosRow(ByVal row As DepartamentosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DepartamentosRow
        Inherits Global.System.Data.DataRow

        Private tableDepartamentos As DepartamentosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDepartamentos = CType(Me.Table,DepartamentosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Descripcion_Abreviada() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Descripcion_AbreviadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Abreviada' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Descripcion_AbreviadaColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Desc_Grafico_Lin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin1' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Desc_Grafico_Lin1Column) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Desc_Grafico_Lin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin2' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Desc_Grafico_Lin2Column) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Desc_Grafico_Lin3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin3' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Desc_Grafico_Lin3Column) = value
            End Set
        End Property

        Public Property Nivel_Impresion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Nivel_ImpresionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel_Impresion' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Nivel_ImpresionColumn) = value
            End Set
        End Property

        Public Property Tipo_Agrupacion_General() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Tipo_Agrupacion_GeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion_General' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Tipo_Agrupacion_GeneralColumn) = value
            End Set
        End Property

        Public Property Color_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Color_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Color_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Letra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Color_LetraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Color_LetraColumn) = value
            End Set
        End Property

        Public Property Con_SubDepartamentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Con_SubDepartamentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Con_SubDepartamentos' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Con_SubDepartamentosColumn) = value
            End Set
        End Property

        Public Property Ruta_Imagen_Carta() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Ruta_Imagen_CartaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Imagen_Carta' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Ruta_Imagen_CartaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Idioma1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Descripcion_Idioma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma1' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Descripcion_Idioma1Column) = value
            End Set
        End Property

        Public Property Descripcion_Idioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Descripcion_Idioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma2' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Descripcion_Idioma2Column) = value
            End Set
        End Property

        Public Property Descripcion_Idioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Descripcion_Idioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma3' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Descripcion_Idioma3Column) = value
            End Set
        End Property

        Public Property Descripcion_Idioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Descripcion_Idioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma4' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Descripcion_Idioma4Column) = value
            End Set
        End Property

        Public Property TipoCarta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.TipoCartaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoCarta' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.TipoCartaColumn) = value
            End Set
        End Property

        Public Property Tamanyo_PLUs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Tamanyo_PLUsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tamanyo_PLUs' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Tamanyo_PLUsColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin1_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Desc_Grafico_Lin1_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin1_Vending' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Desc_Grafico_Lin1_VendingColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin2_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Desc_Grafico_Lin2_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin2_Vending' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Desc_Grafico_Lin2_VendingColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin3_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Desc_Grafico_Lin3_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin3_Vending' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Desc_Grafico_Lin3_VendingColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Vending() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Ruta_Grafico_VendingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Vending' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Ruta_Grafico_VendingColumn) = value
            End Set
        End Property

        Public Property Color_Fondo_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Color_Fondo_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_Vending' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Color_Fondo_VendingColumn) = value
            End Set
        End Property

        Public Property Color_Letra1_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Color_Letra1_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra1_Vending' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Color_Letra1_VendingColumn) = value
            End Set
        End Property

        Public Property Adaptar_Articulos_EnPantalla_Vending() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Adaptar_Articulos_EnPantalla_VendingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adaptar_Articulos_EnPantalla_Vending' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Adaptar_Articulos_EnPantalla_VendingColumn) = value
            End Set
        End Property

        Public Property Color_Fondo_Vending_Packs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Color_Fondo_Vending_PacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_Vending_Packs' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Color_Fondo_Vending_PacksColumn) = value
            End Set
        End Property

        Public Property Color_Letra1_Vending_Packs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Color_Letra1_Vending_PacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra1_Vending_Packs' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Color_Letra1_Vending_PacksColumn) = value
            End Set
        End Property

        Public Property KeyWords() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.KeyWordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyWords' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.KeyWordsColumn) = value
            End Set
        End Property

        Public Property RutaGrafico_SyleNex() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.RutaGrafico_SyleNexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaGrafico_SyleNex' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.RutaGrafico_SyleNexColumn) = value
            End Set
        End Property

        Public Property Color_Borde_Vending() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Color_Borde_VendingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Borde_Vending' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Color_Borde_VendingColumn) = value
            End Set
        End Property

        Public Property Color_Borde_Vending_Packs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos.Color_Borde_Vending_PacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Borde_Vending_Packs' in table 'Departamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos.Color_Borde_Vending_PacksColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos.DescripcionColumn)
        End Function

        Public Function IsDesc_Grafico_Lin1_VendingNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos.Desc_Grafico_Lin1_VendingColumn)
        End Function

        Public Function IsDesc_Grafico_Lin2_VendingNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos.Desc_Grafico_Lin2_VendingColumn)
        End Function

        Public Function IsDesc_Grafico_Lin3_VendingNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos.Desc_Grafico_Lin3_VendingColumn)
        End Function

        Public Function IsRuta_Grafico_VendingNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos.Ruta_Grafico_VendingColumn)
        End Function

        Public Function IsColor_Fondo_VendingNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos.Color_Fondo_VendingColumn)
        End Function

        Public Function IsColor_Letra1_VendingNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos.Color_Letra1_VendingColumn)
        End Function

        Public Function IsColor_Borde_VendingNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos.Color_Borde_VendingColumn)
        End Function
    End Class

    Public Class DepartamentosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DepartamentosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DepartamentosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DepartamentosRow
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

    Partial Public Class Departamentos_Idiomas_VendingDataTable
        Inherits Global.System.Data.TypedTableBase(Of Departamentos_Idiomas_VendingRow)

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnCodigo_Idioma As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin1 As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin2 As Global.System.Data.DataColumn

        Private columnDesc_Grafico_Lin3 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Departamentos_Idiomas_Vending"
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

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin1
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin2
            End Get
        End Property

        Public ReadOnly Property Desc_Grafico_Lin3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Grafico_Lin3
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Departamentos_Idiomas_VendingRow
            Get
                Return CType(Me.Rows(index),Departamentos_Idiomas_VendingRow)
            End Get
        End Property

        Public Event Departamentos_Idiomas_VendingRowChanging As Departamentos_Idiomas_VendingRowChangeEventHandler

        Public Event Departamentos_Idiomas_VendingRowChanged As Departamentos_Idiomas_VendingRowChangeEventHandler

        Public Event Departamentos_Idiomas_VendingRowDeleting As Departamentos_Idiomas_VendingRowChangeEventHandler

        Public Event Departamentos_Idiomas_VendingRowDeleted As Departamentos_Idiomas_VendingRowChangeEventHandler

        Public Overloads Sub AddDepartamentos_Idiomas_VendingRow(ByVal row As Departamentos_Idiomas_VendingRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDepartamentos_Idiomas_VendingRow(ByVal Departamento As Decimal, ByVal Linea As Decimal, ByVal Codigo_Idioma As Decimal, ByVal Descripcion As String, ByVal Desc_Grafico_Lin1 As String, ByVal Desc_Grafico_Lin2 As String, ByVal Desc_Grafico_Lin3 As String) As Departamentos_Idiomas_VendingRow
            Dim rowDepartamentos_Idiomas_VendingRow As Departamentos_Idiomas_VendingRow = CType(Me.NewRow,Departamentos_Idiomas_VendingRow)
            Dim columnValuesArray() As Object = New Object() {Departamento, Linea, Codigo_Idioma, Descripcion, Desc_Grafico_Lin1, Desc_Grafico_Lin2, Desc_Grafico_Lin3}
            rowDepartamentos_Idiomas_VendingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDepartamentos_Idiomas_VendingRow)
            Return rowDepartamentos_Idiomas_VendingRow
        End Function

        Public Function FindByDepartamentoLinea(ByVal Departamento As Decimal, ByVal Linea As Decimal) As Departamentos_Idiomas_VendingRow
            Return CType(Me.Rows.Find(New Object() {Departamento, Linea}),Departamentos_Idiomas_VendingRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Departamentos_Idiomas_VendingDataTable = CType(MyBase.Clone,Departamentos_Idiomas_VendingDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Departamentos_Idiomas_VendingDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Idioma = MyBase.Columns("Codigo_Idioma")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDesc_Grafico_Lin1 = MyBase.Columns("Desc_Grafico_Lin1")
            Me.columnDesc_Grafico_Lin2 = MyBase.Columns("Desc_Grafico_Lin2")
            Me.columnDesc_Grafico_Lin3 = MyBase.Columns("Desc_Grafico_Lin3")
        End Sub

        Private Sub InitClass()
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Idioma = New Global.System.Data.DataColumn("Codigo_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Idioma)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDesc_Grafico_Lin1 = New Global.System.Data.DataColumn("Desc_Grafico_Lin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin1)
            Me.columnDesc_Grafico_Lin2 = New Global.System.Data.DataColumn("Desc_Grafico_Lin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin2)
            Me.columnDesc_Grafico_Lin3 = New Global.System.Data.DataColumn("Desc_Grafico_Lin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDepartamento, Me.columnLinea}, true))
            Me.columnDepartamento.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewDepartamentos_Idiomas_VendingRow() As Departamentos_Idiomas_VendingRow
            Return CType(Me.NewRow,Departamentos_Idiomas_VendingRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Departamentos_Idiomas_VendingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Departamentos_Idiomas_VendingRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Departamentos_Idiomas_VendingRowChanged(Me, New Departamentos_Idiomas_VendingRowChangeEvent(CType(e.Row,Departamentos_Idiomas_VendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Departamentos_Idiomas_VendingRowChanging(Me, New Departamentos_Idiomas_VendingRowChangeEvent(CType(e.Row,Departamentos_Idiomas_VendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Departamentos_Idiomas_VendingRowDeleted(Me, New Departamentos_Idiomas_VendingRowChangeEvent(CType(e.Row,Departamentos_Idiomas_VendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Departamentos_Idiomas_VendingRowDeleting(Me, New Departamentos_Idiomas_VendingRowChangeEvent(CType(e.Row,Departamentos_Idiomas_VendingRow), e.Action))
        End Sub

        Public Sub RemoveDepartamentos_Idiomas_VendingRow(ByVal row As Departamentos_Idiomas_VendingRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Departamentos_Idiomas_VendingRow
        Inherits Global.System.Data.DataRow

        Private tableDepartamentos_Idiomas_Vending As Departamentos_Idiomas_VendingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDepartamentos_Idiomas_Vending = CType(Me.Table,Departamentos_Idiomas_VendingDataTable)
        End Sub

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Idiomas_Vending.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'Departamentos_Idiomas_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Idiomas_Vending.DepartamentoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Idiomas_Vending.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Departamentos_Idiomas_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Idiomas_Vending.LineaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Idiomas_Vending.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Departamentos_Idiomas_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Idiomas_Vending.DescripcionColumn) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Idiomas_Vending.Desc_Grafico_Lin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin1' in table 'Departamentos_Idiomas_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Idiomas_Vending.Desc_Grafico_Lin1Column) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Idiomas_Vending.Desc_Grafico_Lin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin2' in table 'Departamentos_Idiomas_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Idiomas_Vending.Desc_Grafico_Lin2Column) = value
            End Set
        End Property

        Public Property Desc_Grafico_Lin3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentos_Idiomas_Vending.Desc_Grafico_Lin3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Grafico_Lin3' in table 'Departamentos_Idiomas_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentos_Idiomas_Vending.Desc_Grafico_Lin3Column) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentos_Idiomas_Vending.DescripcionColumn)
        End Function
    End Class

    Public Class Departamentos_Idiomas_VendingRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Departamentos_Idiomas_VendingRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Departamentos_Idiomas_VendingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Departamentos_Idiomas_VendingRow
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
    Public Delegate Sub DepartamentosAsociadosRowChangeEventHandler(ByVal sender As Object, ByVal e As DepartamentosAsociadosRowChangeEvent)

    Partial Public Class DepartamentosAsociadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DepartamentosAsociadosRow)
        Private columnSubDepartamento As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnDepartamento As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DepartamentosAsociados"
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

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property SubDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubDepartamento
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DepartamentosAsociadosRow
            Get
                Return CType(Me.Rows(index),DepartamentosAsociadosRow)
            End Get
        End Property

        Public Event DepartamentosAsociadosRowChanging As DepartamentosAsociadosRowChangeEventHandler

        Public Event DepartamentosAsociadosRowChanged As DepartamentosAsociadosRowChangeEventHandler

        Public Event DepartamentosAsociadosRowDeleting As DepartamentosAsociadosRowChangeEventHandler

        Public Event DepartamentosAsociadosRowDeleted As DepartamentosAsociadosRowChangeEventHandler

        Public Overloads Sub AddDepartamentosAsociadosRow(ByVal row As DepartamentosAsociadosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDepartamentosAsociadosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Departamento As Decimal) As DepartamentosAsociadosRow
            Dim rowDepartamentosAsociadosRow As DepartamentosAsociadosRow = CType(Me.NewRow,DepartamentosAsociadosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Departamento}
            rowDepartamentosAsociadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDepartamentosAsociadosRow)
            Return rowDepartamentosAsociadosRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As DepartamentosAsociadosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),DepartamentosAsociadosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DepartamentosAsociadosDataTable = CType(MyBase.Clone,DepartamentosAsociadosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DepartamentosAsociadosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnSubDepartamento = MyBase.Columns("SubDepartamento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnSubDepartamento = New Global.System.Data.DataColumn("SubDepartamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubDepartamento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        Public Function NewDepartamentosAsociadosRow() As DepartamentosAsociadosRow
            Return CType(Me.NewRow,DepartamentosAsociadosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DepartamentosAsociadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DepartamentosAsociadosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DepartamentosAsociadosRowChanged(Me, New DepartamentosAsociadosRowChangeEvent(CType(e.Row,DepartamentosAsociadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DepartamentosAsociadosRowChanging(Me, New DepartamentosAsociadosRowChangeEvent(CType(e.Row,DepartamentosAsociadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DepartamentosAsociadosRowDeleted(Me, New DepartamentosAsociadosRowChangeEvent(CType(e.Row,DepartamentosAsociadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DepartamentosAsociadosRowDeleting(Me, New DepartamentosAsociadosRowChangeEvent(CType(e.Row,DepartamentosAsociadosRow), e.Action))
        End Sub

        Public Sub RemoveDepartamentosAsociadosRow(ByVal row As DepartamentosAsociadosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DepartamentosAsociadosRow
        Inherits Global.System.Data.DataRow
        Private tableDepartamentosAsociados As DepartamentosAsociadosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDepartamentosAsociados = CType(Me.Table,DepartamentosAsociadosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DepartamentosAsociados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosAsociados.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDepartamentosAsociados.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DepartamentosAsociados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosAsociados.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableDepartamentosAsociados.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DepartamentosAsociados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados.DepartamentoColumn) = value
            End Set
        End Property

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosAsociados.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDepartamentosAsociados.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property SubDepartamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados.SubDepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubDepartamento' in table 'DepartamentosAsociados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados.SubDepartamentoColumn) = value
            End Set
        End Property

        Public Function IsSubDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosAsociados.SubDepartamentoColumn)
        End Function

        Public Sub SetSubDepartamentoNull()
            Me(Me.tableDepartamentosAsociados.SubDepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDepartamentosAsociados.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DepartamentosAsociados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDepartamentosAsociados.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDepartamentosAsociados.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDepartamentosAsociados.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DepartamentosAsociadosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DepartamentosAsociadosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DepartamentosAsociadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DepartamentosAsociadosRow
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
