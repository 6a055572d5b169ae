Option Strict Off
Option Explicit On

' Typed DataSet DsParametrosTpv: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsParametrosTpv

    Private tableTpv_Articulos As Tpv_ArticulosDataTable

    Private tableFormasDePago As FormasDePagoDataTable

    Private tableParametrosDelTerminal As ParametrosDelTerminalDataTable

    Private tableTpv_ArticulosTyCPrecios As Tpv_ArticulosTyCPreciosDataTable

    Private tableTpv_ArticulosTyC As Tpv_ArticulosTyCDataTable

    Private tableEmpleadosParaTpvLecturas As EmpleadosParaTpvLecturasDataTable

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
    Public ReadOnly Property Tpv_Articulos() As Tpv_ArticulosDataTable
        Get
            Return Me.tableTpv_Articulos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FormasDePago() As FormasDePagoDataTable
        Get
            Return Me.tableFormasDePago
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParametrosDelTerminal() As ParametrosDelTerminalDataTable
        Get
            Return Me.tableParametrosDelTerminal
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tpv_ArticulosTyCPrecios() As Tpv_ArticulosTyCPreciosDataTable
        Get
            Return Me.tableTpv_ArticulosTyCPrecios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tpv_ArticulosTyC() As Tpv_ArticulosTyCDataTable
        Get
            Return Me.tableTpv_ArticulosTyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmpleadosParaTpvLecturas() As EmpleadosParaTpvLecturasDataTable
        Get
            Return Me.tableEmpleadosParaTpvLecturas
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
        Dim cln As DsParametrosTpv = CType(MyBase.Clone,DsParametrosTpv)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTpv_Articulos = CType(MyBase.Tables("Tpv_Articulos"),Tpv_ArticulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTpv_Articulos) Is Nothing) Then
                Me.tableTpv_Articulos.InitVars
            End If
        End If
        Me.tableFormasDePago = CType(MyBase.Tables("FormasDePago"),FormasDePagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormasDePago) Is Nothing) Then
                Me.tableFormasDePago.InitVars
            End If
        End If
        Me.tableParametrosDelTerminal = CType(MyBase.Tables("ParametrosDelTerminal"),ParametrosDelTerminalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParametrosDelTerminal) Is Nothing) Then
                Me.tableParametrosDelTerminal.InitVars
            End If
        End If
        Me.tableTpv_ArticulosTyCPrecios = CType(MyBase.Tables("Tpv_ArticulosTyCPrecios"),Tpv_ArticulosTyCPreciosDataTable)
        Me.tableTpv_ArticulosTyC = CType(MyBase.Tables("Tpv_ArticulosTyC"),Tpv_ArticulosTyCDataTable)
        Me.tableEmpleadosParaTpvLecturas = CType(MyBase.Tables("EmpleadosParaTpvLecturas"),EmpleadosParaTpvLecturasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTpv_ArticulosTyCPrecios) Is Nothing) Then
                Me.tableTpv_ArticulosTyCPrecios.InitVars
            End If
            If (Not (Me.tableTpv_ArticulosTyC) Is Nothing) Then
                Me.tableTpv_ArticulosTyC.InitVars
            End If
            If (Not (Me.tableEmpleadosParaTpvLecturas) Is Nothing) Then
                Me.tableEmpleadosParaTpvLecturas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsParametrosTpv"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsParametrosTpv.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTpv_Articulos = New Tpv_ArticulosDataTable()
        MyBase.Tables.Add(Me.tableTpv_Articulos)
        Me.tableFormasDePago = New FormasDePagoDataTable()
        MyBase.Tables.Add(Me.tableFormasDePago)
        Me.tableParametrosDelTerminal = New ParametrosDelTerminalDataTable()
        MyBase.Tables.Add(Me.tableParametrosDelTerminal)
        Me.tableTpv_ArticulosTyCPrecios = New Tpv_ArticulosTyCPreciosDataTable()
        MyBase.Tables.Add(Me.tableTpv_ArticulosTyCPrecios)
        Me.tableTpv_ArticulosTyC = New Tpv_ArticulosTyCDataTable()
        MyBase.Tables.Add(Me.tableTpv_ArticulosTyC)
        Me.tableEmpleadosParaTpvLecturas = New EmpleadosParaTpvLecturasDataTable()
        MyBase.Tables.Add(Me.tableEmpleadosParaTpvLecturas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Tpv_ArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As Tpv_ArticulosRowChangeEvent)

    Public Delegate Sub FormasDePagoRowChangeEventHandler(ByVal sender As Object, ByVal e As FormasDePagoRowChangeEvent)

    Public Delegate Sub ParametrosDelTerminalRowChangeEventHandler(ByVal sender As Object, ByVal e As ParametrosDelTerminalRowChangeEvent)

    Partial Public Class Tpv_ArticulosDataTable

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPMC As Global.System.Data.DataColumn

        Private columnUPC As Global.System.Data.DataColumn

        Private columnCod_Depto_Venta As Global.System.Data.DataColumn

        Private columnNivel_Impresion As Global.System.Data.DataColumn

        Private columnTipo_Agrupacion_General As Global.System.Data.DataColumn

        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn

        Private columnDescripcion_Ticket As Global.System.Data.DataColumn

        Private columnDescripcion_Display As Global.System.Data.DataColumn

        Private columnDescripcion_Cocina As Global.System.Data.DataColumn

        Private columnCodigo_IVA_Venta As Global.System.Data.DataColumn

        Private columnIva As Global.System.Data.DataColumn

        Private columnImpresora_Aux As Global.System.Data.DataColumn

        Private columnEs_Vendible As Global.System.Data.DataColumn

        Private columnEs_Descripcion_Libre As Global.System.Data.DataColumn

        Private columnEs_Confirmacion_Precio As Global.System.Data.DataColumn

        Private columnEs_No_Imprimir_Ticket_Si_Cero As Global.System.Data.DataColumn

        Private columnEs_No_Avisar_Si_Precio_O_Uds_Cero As Global.System.Data.DataColumn

        Private columnEs_Avisar_Modific_Precio_Peso As Global.System.Data.DataColumn

        Private columnPVP1 As Global.System.Data.DataColumn

        Private columnPVP2 As Global.System.Data.DataColumn

        Private columnPVP3 As Global.System.Data.DataColumn

        Private columnPVP4 As Global.System.Data.DataColumn

        Private columnPVP5 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_1 As Global.System.Data.DataColumn

        Private columnEs_Activar_Proporcion_2 As Global.System.Data.DataColumn

        Private columnEs_Activar_Proporcion_3 As Global.System.Data.DataColumn

        Private columnEs_Activar_Proporcion_4 As Global.System.Data.DataColumn

        Private columnEs_Activar_Proporcion_5 As Global.System.Data.DataColumn

        Private columnEs_Activar_Proporcion_6 As Global.System.Data.DataColumn

        Private columnEs_Activar_Proporcion_7 As Global.System.Data.DataColumn

        Private columnEs_Activar_Proporcion_8 As Global.System.Data.DataColumn

        Private columnEs_Activar_Proporcion_9 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_2 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_3 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_4 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_5 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_6 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_7 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_8 As Global.System.Data.DataColumn

        Private columnCantidad_Descontar_Proporcion_9 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_2 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_3 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_4 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_5 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_6 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_7 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_8 As Global.System.Data.DataColumn

        Private columnDescripcion_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP1_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP2_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP3_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP4_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPVP5_Proporcion_9 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_2 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_3 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_4 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_5 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_6 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_7 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_8 As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion_9 As Global.System.Data.DataColumn

        Private columnCodigo_Perfil_Comentario As Global.System.Data.DataColumn

        Private columnEs_Combinable As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_1 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_2 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_3 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_4 As Global.System.Data.DataColumn

        Private columnPrecio_Base_Combinado_5 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_1 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_2 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_3 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_4 As Global.System.Data.DataColumn

        Private columnPrecio_Aux_Combinado_5 As Global.System.Data.DataColumn

        Private columnEs_Activar_Siempre_Combinado As Global.System.Data.DataColumn

        Private columnObligatoriedad_Combinado As Global.System.Data.DataColumn

        Private columnTipo_Asociacion_Combinado As Global.System.Data.DataColumn

        Private columnCodigo_Depto_Asoc_Combinado As Global.System.Data.DataColumn

        Private columnCodigo_Maxipantalla_Asoc_Combinado As Global.System.Data.DataColumn

        Private columnEs_Articulo_Con_Puntos As Global.System.Data.DataColumn

        Private columnPuntos_Extra As Global.System.Data.DataColumn

        Private columnPuntos_Por_Cada_X_Importe As Global.System.Data.DataColumn

        Private columnPuntos_Regalar_Y_Puntos As Global.System.Data.DataColumn

        Private columnEs_Articulo_Regalo As Global.System.Data.DataColumn

        Private columnPuntos_Necesarios_Articulo_Regalo As Global.System.Data.DataColumn

        Private columnCodigoAsocMenu As Global.System.Data.DataColumn

        Private columnCodigoAsocFastFood As Global.System.Data.DataColumn

        Private columnzPrecio_Base1_Fastfood As Global.System.Data.DataColumn

        Private columnzPrecio_Base2_Fastfood As Global.System.Data.DataColumn

        Private columnzPrecio_Base3_Fastfood As Global.System.Data.DataColumn

        Private columnzPrecio_Base4_Fastfood As Global.System.Data.DataColumn

        Private columnzPrecio_Base5_Fastfood As Global.System.Data.DataColumn

        Private columnzRedondear_Precio_Fastfood As Global.System.Data.DataColumn

        Private columnDescripcion_Combinado As Global.System.Data.DataColumn

        Private columnActivarComentAuto As Global.System.Data.DataColumn

        Private columnPrecio_Modificable As Global.System.Data.DataColumn

        Private columnEs_Peso As Global.System.Data.DataColumn

        Private columnEs_Articulo_Dos_Por_Uno As Global.System.Data.DataColumn

        Private columnSDO_Por_Cada_Unidad As Global.System.Data.DataColumn

        Private columnSDO_Aplicar_x_Unidades As Global.System.Data.DataColumn

        Private columnSDO_Tipo_Aplicar As Global.System.Data.DataColumn

        Private columnSDO_Plu_Aplicar As Global.System.Data.DataColumn

        Private columnSDO_Depar_Aplicar As Global.System.Data.DataColumn

        Private columnSDO_Tipo_Precio_Aplicar As Global.System.Data.DataColumn

        Private columnSDO_Desc_Texto_Oferta As Global.System.Data.DataColumn

        Private columnActivar_Coste_Manual_En_Ventas As Global.System.Data.DataColumn

        Private columnCoste_Manual As Global.System.Data.DataColumn

        Private columnFecha_Inicial_Oferta As Global.System.Data.DataColumn

        Private columnFecha_Final_Oferta As Global.System.Data.DataColumn

        Private columnTipo_Oferta_Activa As Global.System.Data.DataColumn

        Private columnOferta1_Precio As Global.System.Data.DataColumn

        Private columnOferta1_Dto As Global.System.Data.DataColumn

        Private columnOferta2_Cada_x_Uds As Global.System.Data.DataColumn

        Private columnOferta2_x_Uds_Regalo As Global.System.Data.DataColumn

        Private columnOferta2_Plu_Regalo As Global.System.Data.DataColumn

        Private columnOferta2_Descrip_Regalo As Global.System.Data.DataColumn

        Private columnOferta3_Primeras_x_Uds As Global.System.Data.DataColumn

        Private columnOferta3_TipoPrecio_Primeras As Global.System.Data.DataColumn

        Private columnOferta3_Precio_Primeras As Global.System.Data.DataColumn

        Private columnOferta3_Siguientes_x_Uds As Global.System.Data.DataColumn

        Private columnOferta3_Precio_Siguientes As Global.System.Data.DataColumn

        Private columnOferta4_Cada_x_Uds As Global.System.Data.DataColumn

        Private columnOferta4_Precio As Global.System.Data.DataColumn

        Private columnTara As Global.System.Data.DataColumn

        Private columnApto_Menores As Global.System.Data.DataColumn

        Private columnEntrada As Global.System.Data.DataColumn

        Private columnNumero_Consumiciones_Entrada As Global.System.Data.DataColumn

        Private columnTipo_Precio_Consumicion As Global.System.Data.DataColumn

        Private columnEntrada_Adulto_Menor As Global.System.Data.DataColumn

        Private columnPedir_Relaciones_Publicas As Global.System.Data.DataColumn

        Private columnOpcion_Impresion_Entradas As Global.System.Data.DataColumn

        Private columnDisenyo_Entradas As Global.System.Data.DataColumn

        Private columnOpcion_Impresion_Consumiciones As Global.System.Data.DataColumn

        Private columnDisenyo_Consumiciones As Global.System.Data.DataColumn

        Private columnComentario_Entrada1 As Global.System.Data.DataColumn

        Private columnComentario_Entrada2 As Global.System.Data.DataColumn

        Private columnComentario_Entrada3 As Global.System.Data.DataColumn

        Private columnEs_Guardarropa As Global.System.Data.DataColumn

        Private columnNumero_Prendas As Global.System.Data.DataColumn

        Private columnCodigo_Guardarropa As Global.System.Data.DataColumn

        Private columnNum_Impresiones_Guardarropa As Global.System.Data.DataColumn

        Private columnCodigoAsocBono As Global.System.Data.DataColumn

        Private columnCodigoAsocTratamiento As Global.System.Data.DataColumn

        Private columnProducto_Servicio As Global.System.Data.DataColumn

        Private columnArticulo_Con_Num_Serie As Global.System.Data.DataColumn

        Private columnTyC As Global.System.Data.DataColumn

        Private columnAplicar_Precio_PorTyc As Global.System.Data.DataColumn

        Private columnConRebajas As Global.System.Data.DataColumn

        Private columnPrecio_Rebajas_1 As Global.System.Data.DataColumn

        Private columnDto_Rebajas_1 As Global.System.Data.DataColumn

        Private columnPrecio_Rebajas_2 As Global.System.Data.DataColumn

        Private columnDto_Rebajas_2 As Global.System.Data.DataColumn

        Private columnPrecio_Rebajas_3 As Global.System.Data.DataColumn

        Private columnDto_Rebajas_3 As Global.System.Data.DataColumn

        Private columnTemporada As Global.System.Data.DataColumn

        Private columnTipo_Escandallo As Global.System.Data.DataColumn

        Private columnUds_Escandalladas As Global.System.Data.DataColumn

        Private columnOferta5_Desde_x_Uds_1 As Global.System.Data.DataColumn

        Private columnOferta5_Hasta_x_Uds_1 As Global.System.Data.DataColumn

        Private columnOferta5_Precio_1 As Global.System.Data.DataColumn

        Private columnOferta5_Descuento_1 As Global.System.Data.DataColumn

        Private columnOferta5_Desde_x_Uds_2 As Global.System.Data.DataColumn

        Private columnOferta5_Hasta_x_Uds_2 As Global.System.Data.DataColumn

        Private columnOferta5_Precio_2 As Global.System.Data.DataColumn

        Private columnOferta5_Descuento_2 As Global.System.Data.DataColumn

        Private columnOferta5_Desde_x_Uds_3 As Global.System.Data.DataColumn

        Private columnOferta5_Hasta_x_Uds_3 As Global.System.Data.DataColumn

        Private columnOferta5_Precio_3 As Global.System.Data.DataColumn

        Private columnOferta5_Descuento_3 As Global.System.Data.DataColumn

        Private columnOferta5_Desde_x_Uds_4 As Global.System.Data.DataColumn

        Private columnOferta5_Hasta_x_Uds_4 As Global.System.Data.DataColumn

        Private columnOferta5_Precio_4 As Global.System.Data.DataColumn

        Private columnOferta5_Descuento_4 As Global.System.Data.DataColumn

        Private columnCodigoAsocSugerencias As Global.System.Data.DataColumn

        Private columnEs_Inventariable As Global.System.Data.DataColumn

        Private columnTamanyo_PLUs As Global.System.Data.DataColumn

        Private columnArticulo_Trazabilidad As Global.System.Data.DataColumn

        Private columnTrazabilidad_en_TPV As Global.System.Data.DataColumn

        Private columnCodigoAsocPack As Global.System.Data.DataColumn

        Private columnPack_PrecioFijo_SumarPrecio As Global.System.Data.DataColumn

        Private columnCodigoAsocPerfilSuplementos As Global.System.Data.DataColumn

        Private columnPrefijo_Texto_Oferta As Global.System.Data.DataColumn

        Private columnColor_Fondo As Global.System.Data.DataColumn

        Private columnColor_Letra As Global.System.Data.DataColumn

        Private columnRuta_Grafico As Global.System.Data.DataColumn

        Private columnDescripcion_Graf_Lin_1 As Global.System.Data.DataColumn

        Private columnDescripcion_Graf_Lin_2 As Global.System.Data.DataColumn

        Private columnDescripcion_Graf_Lin_3 As Global.System.Data.DataColumn

        Private columnDto1 As Global.System.Data.DataColumn

        Private columnDto2 As Global.System.Data.DataColumn

        Private columnDto3 As Global.System.Data.DataColumn

        Private columnDto4 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Tpv_Articulos"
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

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property

        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property

        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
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

        Public ReadOnly Property Descripcion_AbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Abreviada
            End Get
        End Property

        Public ReadOnly Property Descripcion_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ticket
            End Get
        End Property

        Public ReadOnly Property Descripcion_DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Display
            End Get
        End Property

        Public ReadOnly Property Descripcion_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Cocina
            End Get
        End Property

        Public ReadOnly Property Codigo_IVA_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_IVA_Venta
            End Get
        End Property

        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property

        Public ReadOnly Property Impresora_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Aux
            End Get
        End Property

        Public ReadOnly Property Es_VendibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Vendible
            End Get
        End Property

        Public ReadOnly Property Es_Descripcion_LibreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Descripcion_Libre
            End Get
        End Property

        Public ReadOnly Property Es_Confirmacion_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Confirmacion_Precio
            End Get
        End Property

        Public ReadOnly Property Es_No_Imprimir_Ticket_Si_CeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_No_Imprimir_Ticket_Si_Cero
            End Get
        End Property

        Public ReadOnly Property Es_No_Avisar_Si_Precio_O_Uds_CeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_No_Avisar_Si_Precio_O_Uds_Cero
            End Get
        End Property

        Public ReadOnly Property Es_Avisar_Modific_Precio_PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Avisar_Modific_Precio_Peso
            End Get
        End Property

        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_1
            End Get
        End Property

        Public ReadOnly Property Es_Activar_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Activar_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property Es_Activar_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Activar_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property Es_Activar_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Activar_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property Es_Activar_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Activar_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property Es_Activar_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Activar_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property Es_Activar_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Activar_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property Es_Activar_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Activar_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property Es_Activar_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Activar_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property Cantidad_Descontar_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Descontar_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property Descripcion_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP1_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP2_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP3_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP4_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PVP5_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_2
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_3
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_4
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_5
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_6
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_7
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_8
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_Proporcion_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion_9
            End Get
        End Property

        Public ReadOnly Property Codigo_Perfil_ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Perfil_Comentario
            End Get
        End Property

        Public ReadOnly Property Es_CombinableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Combinable
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado_1
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado_2
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado_3
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado_4
            End Get
        End Property

        Public ReadOnly Property Precio_Base_Combinado_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Base_Combinado_5
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado_1
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado_2
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado_3
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado_4
            End Get
        End Property

        Public ReadOnly Property Precio_Aux_Combinado_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Aux_Combinado_5
            End Get
        End Property

        Public ReadOnly Property Es_Activar_Siempre_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Activar_Siempre_Combinado
            End Get
        End Property

        Public ReadOnly Property Obligatoriedad_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatoriedad_Combinado
            End Get
        End Property

        Public ReadOnly Property Tipo_Asociacion_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Asociacion_Combinado
            End Get
        End Property

        Public ReadOnly Property Codigo_Depto_Asoc_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Depto_Asoc_Combinado
            End Get
        End Property

        Public ReadOnly Property Codigo_Maxipantalla_Asoc_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Maxipantalla_Asoc_Combinado
            End Get
        End Property

        Public ReadOnly Property Es_Articulo_Con_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Articulo_Con_Puntos
            End Get
        End Property

        Public ReadOnly Property Puntos_ExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Extra
            End Get
        End Property

        Public ReadOnly Property Puntos_Por_Cada_X_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Por_Cada_X_Importe
            End Get
        End Property

        Public ReadOnly Property Puntos_Regalar_Y_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Regalar_Y_Puntos
            End Get
        End Property

        Public ReadOnly Property Es_Articulo_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Articulo_Regalo
            End Get
        End Property

        Public ReadOnly Property Puntos_Necesarios_Articulo_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Necesarios_Articulo_Regalo
            End Get
        End Property

        Public ReadOnly Property CodigoAsocMenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocMenu
            End Get
        End Property

        Public ReadOnly Property CodigoAsocFastFoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocFastFood
            End Get
        End Property

        Public ReadOnly Property zPrecio_Base1_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzPrecio_Base1_Fastfood
            End Get
        End Property

        Public ReadOnly Property zPrecio_Base2_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzPrecio_Base2_Fastfood
            End Get
        End Property

        Public ReadOnly Property zPrecio_Base3_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzPrecio_Base3_Fastfood
            End Get
        End Property

        Public ReadOnly Property zPrecio_Base4_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzPrecio_Base4_Fastfood
            End Get
        End Property

        Public ReadOnly Property zPrecio_Base5_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzPrecio_Base5_Fastfood
            End Get
        End Property

        Public ReadOnly Property zRedondear_Precio_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzRedondear_Precio_Fastfood
            End Get
        End Property

        Public ReadOnly Property Descripcion_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Combinado
            End Get
        End Property

        Public ReadOnly Property ActivarComentAutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivarComentAuto
            End Get
        End Property

        Public ReadOnly Property Precio_ModificableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Modificable
            End Get
        End Property

        Public ReadOnly Property Es_PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Peso
            End Get
        End Property

        Public ReadOnly Property Es_Articulo_Dos_Por_UnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Articulo_Dos_Por_Uno
            End Get
        End Property

        Public ReadOnly Property SDO_Por_Cada_UnidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Por_Cada_Unidad
            End Get
        End Property

        Public ReadOnly Property SDO_Aplicar_x_UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Aplicar_x_Unidades
            End Get
        End Property

        Public ReadOnly Property SDO_Tipo_AplicarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Tipo_Aplicar
            End Get
        End Property

        Public ReadOnly Property SDO_Plu_AplicarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Plu_Aplicar
            End Get
        End Property

        Public ReadOnly Property SDO_Depar_AplicarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Depar_Aplicar
            End Get
        End Property

        Public ReadOnly Property SDO_Tipo_Precio_AplicarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Tipo_Precio_Aplicar
            End Get
        End Property

        Public ReadOnly Property SDO_Desc_Texto_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDO_Desc_Texto_Oferta
            End Get
        End Property

        Public ReadOnly Property Activar_Coste_Manual_En_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Coste_Manual_En_Ventas
            End Get
        End Property

        Public ReadOnly Property Coste_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_Manual
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicial_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial_Oferta
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Oferta
            End Get
        End Property

        Public ReadOnly Property Tipo_Oferta_ActivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_Activa
            End Get
        End Property

        Public ReadOnly Property Oferta1_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_Precio
            End Get
        End Property

        Public ReadOnly Property Oferta1_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta1_Dto
            End Get
        End Property

        Public ReadOnly Property Oferta2_Cada_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Cada_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta2_x_Uds_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_x_Uds_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta2_Plu_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Plu_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta2_Descrip_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Descrip_Regalo
            End Get
        End Property

        Public ReadOnly Property Oferta3_Primeras_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Primeras_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta3_TipoPrecio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_TipoPrecio_Primeras
            End Get
        End Property

        Public ReadOnly Property Oferta3_Precio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Precio_Primeras
            End Get
        End Property

        Public ReadOnly Property Oferta3_Siguientes_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Siguientes_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta3_Precio_SiguientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta3_Precio_Siguientes
            End Get
        End Property

        Public ReadOnly Property Oferta4_Cada_x_UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta4_Cada_x_Uds
            End Get
        End Property

        Public ReadOnly Property Oferta4_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta4_Precio
            End Get
        End Property

        Public ReadOnly Property TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTara
            End Get
        End Property

        Public ReadOnly Property Apto_MenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApto_Menores
            End Get
        End Property

        Public ReadOnly Property EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada
            End Get
        End Property

        Public ReadOnly Property Numero_Consumiciones_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Consumiciones_Entrada
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_ConsumicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Consumicion
            End Get
        End Property

        Public ReadOnly Property Entrada_Adulto_MenorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada_Adulto_Menor
            End Get
        End Property

        Public ReadOnly Property Pedir_Relaciones_PublicasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Relaciones_Publicas
            End Get
        End Property

        Public ReadOnly Property Opcion_Impresion_EntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_Impresion_Entradas
            End Get
        End Property

        Public ReadOnly Property Disenyo_EntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo_Entradas
            End Get
        End Property

        Public ReadOnly Property Opcion_Impresion_ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_Impresion_Consumiciones
            End Get
        End Property

        Public ReadOnly Property Disenyo_ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo_Consumiciones
            End Get
        End Property

        Public ReadOnly Property Comentario_Entrada1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Entrada1
            End Get
        End Property

        Public ReadOnly Property Comentario_Entrada2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Entrada2
            End Get
        End Property

        Public ReadOnly Property Comentario_Entrada3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Entrada3
            End Get
        End Property

        Public ReadOnly Property Es_GuardarropaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Guardarropa
            End Get
        End Property

        Public ReadOnly Property Numero_PrendasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Prendas
            End Get
        End Property

        Public ReadOnly Property Codigo_GuardarropaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Guardarropa
            End Get
        End Property

        Public ReadOnly Property Num_Impresiones_GuardarropaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Impresiones_Guardarropa
            End Get
        End Property

        Public ReadOnly Property CodigoAsocBonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocBono
            End Get
        End Property

        Public ReadOnly Property CodigoAsocTratamientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocTratamiento
            End Get
        End Property

        Public ReadOnly Property Producto_ServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto_Servicio
            End Get
        End Property

        Public ReadOnly Property Articulo_Con_Num_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Con_Num_Serie
            End Get
        End Property

        Public ReadOnly Property TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyC
            End Get
        End Property

        Public ReadOnly Property Aplicar_Precio_PorTycColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Precio_PorTyc
            End Get
        End Property

        Public ReadOnly Property ConRebajasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConRebajas
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_1
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_2
            End Get
        End Property

        Public ReadOnly Property Precio_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Rebajas_3
            End Get
        End Property

        Public ReadOnly Property Dto_Rebajas_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Rebajas_3
            End Get
        End Property

        Public ReadOnly Property TemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada
            End Get
        End Property

        Public ReadOnly Property Tipo_EscandalloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Escandallo
            End Get
        End Property

        Public ReadOnly Property Uds_EscandalladasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Escandalladas
            End Get
        End Property

        Public ReadOnly Property Oferta5_Desde_x_Uds_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_1
            End Get
        End Property

        Public ReadOnly Property Oferta5_Desde_x_Uds_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_2
            End Get
        End Property

        Public ReadOnly Property Oferta5_Desde_x_Uds_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_3
            End Get
        End Property

        Public ReadOnly Property Oferta5_Desde_x_Uds_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Desde_x_Uds_4
            End Get
        End Property

        Public ReadOnly Property Oferta5_Hasta_x_Uds_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Hasta_x_Uds_4
            End Get
        End Property

        Public ReadOnly Property Oferta5_Precio_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Precio_4
            End Get
        End Property

        Public ReadOnly Property Oferta5_Descuento_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta5_Descuento_4
            End Get
        End Property

        Public ReadOnly Property CodigoAsocSugerenciasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocSugerencias
            End Get
        End Property

        Public ReadOnly Property Es_InventariableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Inventariable
            End Get
        End Property

        Public ReadOnly Property Tamanyo_PLUsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyo_PLUs
            End Get
        End Property

        Public ReadOnly Property Articulo_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Trazabilidad_en_TPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrazabilidad_en_TPV
            End Get
        End Property

        Public ReadOnly Property CodigoAsocPackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocPack
            End Get
        End Property

        Public ReadOnly Property Pack_PrecioFijo_SumarPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPack_PrecioFijo_SumarPrecio
            End Get
        End Property

        Public ReadOnly Property CodigoAsocPerfilSuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocPerfilSuplementos
            End Get
        End Property

        Public ReadOnly Property Prefijo_Texto_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrefijo_Texto_Oferta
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

        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        Public ReadOnly Property Descripcion_Graf_Lin_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Graf_Lin_1
            End Get
        End Property

        Public ReadOnly Property Descripcion_Graf_Lin_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Graf_Lin_2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Graf_Lin_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Graf_Lin_3
            End Get
        End Property

        Public ReadOnly Property Dto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1
            End Get
        End Property

        Public ReadOnly Property Dto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto2
            End Get
        End Property

        Public ReadOnly Property Dto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto3
            End Get
        End Property

        Public ReadOnly Property Dto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto4
            End Get
        End Property

        Public Function NewTpv_ArticulosRow() As Tpv_ArticulosRow
            Return CType(Me.NewRow,Tpv_ArticulosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tpv_ArticulosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tpv_ArticulosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tpv_ArticulosRowChanged(Me, New Tpv_ArticulosRowChangeEvent(CType(e.Row,Tpv_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tpv_ArticulosRowChanging(Me, New Tpv_ArticulosRowChangeEvent(CType(e.Row,Tpv_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tpv_ArticulosRowDeleted(Me, New Tpv_ArticulosRowChangeEvent(CType(e.Row,Tpv_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tpv_ArticulosRowDeleting(Me, New Tpv_ArticulosRowChangeEvent(CType(e.Row,Tpv_ArticulosRow), e.Action))
        End Sub

        Public Sub RemoveTpv_ArticulosRow(ByVal row As Tpv_ArticulosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Tpv_ArticulosRow
        Inherits Global.System.Data.DataRow

        Private tableTpv_Articulos As Tpv_ArticulosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTpv_Articulos = CType(Me.Table,Tpv_ArticulosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.DescripcionColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PMCColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.UPCColumn) = value
            End Set
        End Property

        Public Property Cod_Depto_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Cod_Depto_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Depto_Venta' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        Public Property Nivel_Impresion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Nivel_ImpresionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel_Impresion' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Nivel_ImpresionColumn) = value
            End Set
        End Property

        Public Property Tipo_Agrupacion_General() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Tipo_Agrupacion_GeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion_General' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Tipo_Agrupacion_GeneralColumn) = value
            End Set
        End Property

        Public Property Descripcion_Abreviada() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_AbreviadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Abreviada' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_AbreviadaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Ticket() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_TicketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ticket' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_TicketColumn) = value
            End Set
        End Property

        Public Property Descripcion_Display() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_DisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Display' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_DisplayColumn) = value
            End Set
        End Property

        Public Property Descripcion_Cocina() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_CocinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Cocina' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_CocinaColumn) = value
            End Set
        End Property

        Public Property Codigo_IVA_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Codigo_IVA_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_IVA_Venta' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Codigo_IVA_VentaColumn) = value
            End Set
        End Property

        Public Property Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.IvaColumn) = value
            End Set
        End Property

        Public Property Impresora_Aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Impresora_AuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Aux' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Impresora_AuxColumn) = value
            End Set
        End Property

        Public Property Es_Vendible() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_VendibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Vendible' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_VendibleColumn) = value
            End Set
        End Property

        Public Property Es_Descripcion_Libre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Descripcion_LibreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Descripcion_Libre' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Descripcion_LibreColumn) = value
            End Set
        End Property

        Public Property Es_Confirmacion_Precio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Confirmacion_PrecioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Confirmacion_Precio' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Confirmacion_PrecioColumn) = value
            End Set
        End Property

        Public Property Es_No_Imprimir_Ticket_Si_Cero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_No_Imprimir_Ticket_Si_CeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_No_Imprimir_Ticket_Si_Cero' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_No_Imprimir_Ticket_Si_CeroColumn) = value
            End Set
        End Property

        Public Property Es_No_Avisar_Si_Precio_O_Uds_Cero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_No_Avisar_Si_Precio_O_Uds_CeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_No_Avisar_Si_Precio_O_Uds_Cero' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_No_Avisar_Si_Precio_O_Uds_CeroColumn) = value
            End Set
        End Property

        Public Property Es_Avisar_Modific_Precio_Peso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Avisar_Modific_Precio_PesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Avisar_Modific_Precio_Peso' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Avisar_Modific_Precio_PesoColumn) = value
            End Set
        End Property

        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP5Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Proporcion_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Proporcion_1Column) = value
            End Set
        End Property

        Public Property Es_Activar_Proporcion_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Activar_Proporcion_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Es_Activar_Proporcion_3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Activar_Proporcion_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Es_Activar_Proporcion_4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Activar_Proporcion_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Es_Activar_Proporcion_5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Activar_Proporcion_5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Es_Activar_Proporcion_6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Activar_Proporcion_6' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Es_Activar_Proporcion_7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Activar_Proporcion_7' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Es_Activar_Proporcion_8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Activar_Proporcion_8' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Es_Activar_Proporcion_9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Activar_Proporcion_9' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Activar_Proporcion_9Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_6' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_7' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_8' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Cantidad_Descontar_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Descontar_Proporcion_9' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Cantidad_Descontar_Proporcion_9Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Proporcion_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Proporcion_2Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Proporcion_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Proporcion_3Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Proporcion_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Proporcion_4Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Proporcion_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Proporcion_5Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Proporcion_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_6' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Proporcion_6Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Proporcion_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_7' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Proporcion_7Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Proporcion_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_8' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Proporcion_8Column) = value
            End Set
        End Property

        Public Property Descripcion_Proporcion_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Proporcion_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Proporcion_9' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP1_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP1_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP1_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP1_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP1_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP1_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP1_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP1_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP1_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_6' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP1_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP1_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_7' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP1_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP1_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_8' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP1_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP1_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP1_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1_Proporcion_9' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP1_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP2_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP2_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP2_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP2_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP2_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP2_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP2_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP2_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP2_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_6' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP2_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP2_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_7' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP2_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP2_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_8' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP2_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP2_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP2_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2_Proporcion_9' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP2_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP3_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP3_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP3_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP3_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP3_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP3_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP3_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP3_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP3_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_6' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP3_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP3_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_7' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP3_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP3_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_8' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP3_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP3_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP3_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3_Proporcion_9' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP3_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP4_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP4_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP4_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP4_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP4_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP4_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP4_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP4_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP4_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_6' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP4_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP4_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_7' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP4_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP4_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_8' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP4_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP4_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP4_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4_Proporcion_9' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP4_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP5_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP5_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP5_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP5_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP5_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP5_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP5_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP5_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP5_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_6' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP5_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP5_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_7' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP5_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP5_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_8' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP5_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PVP5_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PVP5_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5_Proporcion_9' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PVP5_Proporcion_9Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_2Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_3Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_4Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_5Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_6' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_6Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_7' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_7Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_8' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_8Column) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion_9' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.PLU_Descontar_Proporcion_9Column) = value
            End Set
        End Property

        Public Property Codigo_Perfil_Comentario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Codigo_Perfil_ComentarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Perfil_Comentario' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Codigo_Perfil_ComentarioColumn) = value
            End Set
        End Property

        Public Property Es_Combinable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_CombinableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Combinable' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_CombinableColumn) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Base_Combinado_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Base_Combinado_1Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Base_Combinado_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Base_Combinado_2Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Base_Combinado_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Base_Combinado_3Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Base_Combinado_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Base_Combinado_4Column) = value
            End Set
        End Property

        Public Property Precio_Base_Combinado_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Base_Combinado_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Base_Combinado_5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Base_Combinado_5Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Aux_Combinado_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Aux_Combinado_1Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Aux_Combinado_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Aux_Combinado_2Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Aux_Combinado_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Aux_Combinado_3Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Aux_Combinado_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Aux_Combinado_4Column) = value
            End Set
        End Property

        Public Property Precio_Aux_Combinado_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Aux_Combinado_5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Aux_Combinado_5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Aux_Combinado_5Column) = value
            End Set
        End Property

        Public Property Es_Activar_Siempre_Combinado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Activar_Siempre_CombinadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Activar_Siempre_Combinado' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Activar_Siempre_CombinadoColumn) = value
            End Set
        End Property

        Public Property Obligatoriedad_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Obligatoriedad_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obligatoriedad_Combinado' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Obligatoriedad_CombinadoColumn) = value
            End Set
        End Property

        Public Property Tipo_Asociacion_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Tipo_Asociacion_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Asociacion_Combinado' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Tipo_Asociacion_CombinadoColumn) = value
            End Set
        End Property

        Public Property Codigo_Depto_Asoc_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Codigo_Depto_Asoc_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Depto_Asoc_Combinado' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Codigo_Depto_Asoc_CombinadoColumn) = value
            End Set
        End Property

        Public Property Codigo_Maxipantalla_Asoc_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Codigo_Maxipantalla_Asoc_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Maxipantalla_Asoc_Combinado' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Codigo_Maxipantalla_Asoc_CombinadoColumn) = value
            End Set
        End Property

        Public Property Es_Articulo_Con_Puntos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Articulo_Con_PuntosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Articulo_Con_Puntos' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Articulo_Con_PuntosColumn) = value
            End Set
        End Property

        Public Property Puntos_Extra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Puntos_ExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Extra' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Puntos_ExtraColumn) = value
            End Set
        End Property

        Public Property Puntos_Por_Cada_X_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Puntos_Por_Cada_X_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Por_Cada_X_Importe' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Puntos_Por_Cada_X_ImporteColumn) = value
            End Set
        End Property

        Public Property Puntos_Regalar_Y_Puntos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Puntos_Regalar_Y_PuntosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Regalar_Y_Puntos' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Puntos_Regalar_Y_PuntosColumn) = value
            End Set
        End Property

        Public Property Es_Articulo_Regalo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Articulo_RegaloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Articulo_Regalo' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Articulo_RegaloColumn) = value
            End Set
        End Property

        Public Property Puntos_Necesarios_Articulo_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Puntos_Necesarios_Articulo_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Necesarios_Articulo_Regalo' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Puntos_Necesarios_Articulo_RegaloColumn) = value
            End Set
        End Property

        Public Property CodigoAsocMenu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.CodigoAsocMenuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocMenu' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.CodigoAsocMenuColumn) = value
            End Set
        End Property

        Public Property CodigoAsocFastFood() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.CodigoAsocFastFoodColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocFastFood' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.CodigoAsocFastFoodColumn) = value
            End Set
        End Property

        Public Property Descripcion_Combinado() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_CombinadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Combinado' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_CombinadoColumn) = value
            End Set
        End Property

        Public Property ActivarComentAuto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.ActivarComentAutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivarComentAuto' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.ActivarComentAutoColumn) = value
            End Set
        End Property

        Public Property Precio_Modificable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_ModificableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Modificable' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_ModificableColumn) = value
            End Set
        End Property

        Public Property Es_Peso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_PesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Peso' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_PesoColumn) = value
            End Set
        End Property

        Public Property Es_Articulo_Dos_Por_Uno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_Articulo_Dos_Por_UnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Articulo_Dos_Por_Uno' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_Articulo_Dos_Por_UnoColumn) = value
            End Set
        End Property

        Public Property SDO_Por_Cada_Unidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.SDO_Por_Cada_UnidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Por_Cada_Unidad' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.SDO_Por_Cada_UnidadColumn) = value
            End Set
        End Property

        Public Property SDO_Aplicar_x_Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.SDO_Aplicar_x_UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Aplicar_x_Unidades' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.SDO_Aplicar_x_UnidadesColumn) = value
            End Set
        End Property

        Public Property SDO_Tipo_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.SDO_Tipo_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Tipo_Aplicar' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.SDO_Tipo_AplicarColumn) = value
            End Set
        End Property

        Public Property SDO_Plu_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.SDO_Plu_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Plu_Aplicar' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.SDO_Plu_AplicarColumn) = value
            End Set
        End Property

        Public Property SDO_Depar_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.SDO_Depar_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Depar_Aplicar' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.SDO_Depar_AplicarColumn) = value
            End Set
        End Property

        Public Property SDO_Tipo_Precio_Aplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.SDO_Tipo_Precio_AplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Tipo_Precio_Aplicar' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.SDO_Tipo_Precio_AplicarColumn) = value
            End Set
        End Property

        Public Property SDO_Desc_Texto_Oferta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.SDO_Desc_Texto_OfertaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDO_Desc_Texto_Oferta' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.SDO_Desc_Texto_OfertaColumn) = value
            End Set
        End Property

        Public Property Activar_Coste_Manual_En_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Activar_Coste_Manual_En_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Coste_Manual_En_Ventas' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Activar_Coste_Manual_En_VentasColumn) = value
            End Set
        End Property

        Public Property Coste_Manual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Coste_ManualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coste_Manual' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Coste_ManualColumn) = value
            End Set
        End Property

        Public Property Fecha_Inicial_Oferta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Fecha_Inicial_OfertaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicial_Oferta' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Fecha_Inicial_OfertaColumn) = value
            End Set
        End Property

        Public Property Fecha_Final_Oferta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Fecha_Final_OfertaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Oferta' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Fecha_Final_OfertaColumn) = value
            End Set
        End Property

        Public Property Tipo_Oferta_Activa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Tipo_Oferta_ActivaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Oferta_Activa' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Tipo_Oferta_ActivaColumn) = value
            End Set
        End Property

        Public Property Oferta1_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta1_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta1_Precio' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta1_PrecioColumn) = value
            End Set
        End Property

        Public Property Oferta1_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta1_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta1_Dto' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta1_DtoColumn) = value
            End Set
        End Property

        Public Property Oferta2_Cada_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta2_Cada_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Cada_x_Uds' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta2_Cada_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta2_x_Uds_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta2_x_Uds_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_x_Uds_Regalo' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta2_x_Uds_RegaloColumn) = value
            End Set
        End Property

        Public Property Oferta2_Plu_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta2_Plu_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Plu_Regalo' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta2_Plu_RegaloColumn) = value
            End Set
        End Property

        Public Property Oferta2_Descrip_Regalo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta2_Descrip_RegaloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Descrip_Regalo' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta2_Descrip_RegaloColumn) = value
            End Set
        End Property

        Public Property Oferta3_Primeras_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta3_Primeras_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Primeras_x_Uds' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta3_Primeras_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta3_TipoPrecio_Primeras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta3_TipoPrecio_PrimerasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_TipoPrecio_Primeras' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta3_TipoPrecio_PrimerasColumn) = value
            End Set
        End Property

        Public Property Oferta3_Precio_Primeras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta3_Precio_PrimerasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Precio_Primeras' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta3_Precio_PrimerasColumn) = value
            End Set
        End Property

        Public Property Oferta3_Siguientes_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta3_Siguientes_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Siguientes_x_Uds' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta3_Siguientes_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta3_Precio_Siguientes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta3_Precio_SiguientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta3_Precio_Siguientes' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta3_Precio_SiguientesColumn) = value
            End Set
        End Property

        Public Property Oferta4_Cada_x_Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta4_Cada_x_UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta4_Cada_x_Uds' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta4_Cada_x_UdsColumn) = value
            End Set
        End Property

        Public Property Oferta4_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta4_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta4_Precio' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta4_PrecioColumn) = value
            End Set
        End Property

        Public Property Tara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.TaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tara' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.TaraColumn) = value
            End Set
        End Property

        Public Property Entrada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.EntradaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrada' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.EntradaColumn) = value
            End Set
        End Property

        Public Property Numero_Consumiciones_Entrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Numero_Consumiciones_EntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Consumiciones_Entrada' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Numero_Consumiciones_EntradaColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Consumicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Tipo_Precio_ConsumicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Consumicion' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Tipo_Precio_ConsumicionColumn) = value
            End Set
        End Property

        Public Property Pedir_Relaciones_Publicas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Pedir_Relaciones_PublicasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Relaciones_Publicas' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Pedir_Relaciones_PublicasColumn) = value
            End Set
        End Property

        Public Property Opcion_Impresion_Entradas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Opcion_Impresion_EntradasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_Impresion_Entradas' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Opcion_Impresion_EntradasColumn) = value
            End Set
        End Property

        Public Property Disenyo_Entradas() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Disenyo_EntradasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo_Entradas' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Disenyo_EntradasColumn) = value
            End Set
        End Property

        Public Property Opcion_Impresion_Consumiciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Opcion_Impresion_ConsumicionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_Impresion_Consumiciones' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Opcion_Impresion_ConsumicionesColumn) = value
            End Set
        End Property

        Public Property Disenyo_Consumiciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Disenyo_ConsumicionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo_Consumiciones' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Disenyo_ConsumicionesColumn) = value
            End Set
        End Property

        Public Property Es_Guardarropa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_GuardarropaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Guardarropa' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_GuardarropaColumn) = value
            End Set
        End Property

        Public Property Numero_Prendas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Numero_PrendasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Prendas' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Numero_PrendasColumn) = value
            End Set
        End Property

        Public Property Codigo_Guardarropa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Codigo_GuardarropaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Guardarropa' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Codigo_GuardarropaColumn) = value
            End Set
        End Property

        Public Property Num_Impresiones_Guardarropa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Num_Impresiones_GuardarropaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Impresiones_Guardarropa' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Num_Impresiones_GuardarropaColumn) = value
            End Set
        End Property

        Public Property CodigoAsocBono() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.CodigoAsocBonoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocBono' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.CodigoAsocBonoColumn) = value
            End Set
        End Property

        Public Property CodigoAsocTratamiento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.CodigoAsocTratamientoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocTratamiento' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.CodigoAsocTratamientoColumn) = value
            End Set
        End Property

        Public Property Producto_Servicio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Producto_ServicioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Producto_Servicio' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Producto_ServicioColumn) = value
            End Set
        End Property

        Public Property Articulo_Con_Num_Serie() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Articulo_Con_Num_SerieColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Con_Num_Serie' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Articulo_Con_Num_SerieColumn) = value
            End Set
        End Property

        Public Property TyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.TyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyC' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.TyCColumn) = value
            End Set
        End Property

        Public Property Aplicar_Precio_PorTyc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Aplicar_Precio_PorTycColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Precio_PorTyc' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Aplicar_Precio_PorTycColumn) = value
            End Set
        End Property

        Public Property Precio_Rebajas_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Rebajas_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Rebajas_1Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Dto_Rebajas_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Dto_Rebajas_1Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Rebajas_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Rebajas_2Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Dto_Rebajas_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Dto_Rebajas_2Column) = value
            End Set
        End Property

        Public Property Precio_Rebajas_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Precio_Rebajas_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Rebajas_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Precio_Rebajas_3Column) = value
            End Set
        End Property

        Public Property Dto_Rebajas_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Dto_Rebajas_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Rebajas_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Dto_Rebajas_3Column) = value
            End Set
        End Property

        Public Property Temporada() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.TemporadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temporada' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.TemporadaColumn) = value
            End Set
        End Property

        Public Property Tipo_Escandallo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Tipo_EscandalloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Escandallo' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Tipo_EscandalloColumn) = value
            End Set
        End Property

        Public Property Uds_Escandalladas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Uds_EscandalladasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Escandalladas' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Uds_EscandalladasColumn) = value
            End Set
        End Property

        Public Property Oferta5_Desde_x_Uds_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Desde_x_Uds_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Desde_x_Uds_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Hasta_x_Uds_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Hasta_x_Uds_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Precio_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Precio_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Descuento_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Descuento_1Column) = value
            End Set
        End Property

        Public Property Oferta5_Desde_x_Uds_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Desde_x_Uds_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Desde_x_Uds_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Hasta_x_Uds_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Hasta_x_Uds_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Precio_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Precio_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Descuento_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Descuento_2Column) = value
            End Set
        End Property

        Public Property Oferta5_Desde_x_Uds_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Desde_x_Uds_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Desde_x_Uds_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Hasta_x_Uds_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Hasta_x_Uds_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Precio_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Precio_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Descuento_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Descuento_3Column) = value
            End Set
        End Property

        Public Property Oferta5_Desde_x_Uds_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Desde_x_Uds_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Desde_x_Uds_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Desde_x_Uds_4Column) = value
            End Set
        End Property

        Public Property Oferta5_Hasta_x_Uds_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Hasta_x_Uds_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Hasta_x_Uds_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Hasta_x_Uds_4Column) = value
            End Set
        End Property

        Public Property Oferta5_Precio_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Precio_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Precio_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Precio_4Column) = value
            End Set
        End Property

        Public Property Oferta5_Descuento_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta5_Descuento_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta5_Descuento_4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta5_Descuento_4Column) = value
            End Set
        End Property

        Public Property CodigoAsocSugerencias() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.CodigoAsocSugerenciasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocSugerencias' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.CodigoAsocSugerenciasColumn) = value
            End Set
        End Property

        Public Property Es_Inventariable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Es_InventariableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Inventariable' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Es_InventariableColumn) = value
            End Set
        End Property

        Public Property Tamanyo_PLUs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Tamanyo_PLUsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tamanyo_PLUs' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Tamanyo_PLUsColumn) = value
            End Set
        End Property

        Public Property Articulo_Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Articulo_TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Trazabilidad' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Articulo_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Trazabilidad_en_TPV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Trazabilidad_en_TPVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trazabilidad_en_TPV' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Trazabilidad_en_TPVColumn) = value
            End Set
        End Property

        Public Property CodigoAsocPack() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.CodigoAsocPackColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocPack' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.CodigoAsocPackColumn) = value
            End Set
        End Property

        Public Property CodigoAsocPerfilSuplementos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.CodigoAsocPerfilSuplementosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAsocPerfilSuplementos' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.CodigoAsocPerfilSuplementosColumn) = value
            End Set
        End Property

        Public Property Prefijo_Texto_Oferta() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Prefijo_Texto_OfertaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prefijo_Texto_Oferta' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Prefijo_Texto_OfertaColumn) = value
            End Set
        End Property

        Public Property Color_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Color_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Color_FondoColumn) = value
            End Set
        End Property

        Public Property Color_Letra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Color_LetraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Color_LetraColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Graf_Lin_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Graf_Lin_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Graf_Lin_1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Graf_Lin_1Column) = value
            End Set
        End Property

        Public Property Descripcion_Graf_Lin_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Graf_Lin_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Graf_Lin_2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Graf_Lin_2Column) = value
            End Set
        End Property

        Public Property Descripcion_Graf_Lin_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Descripcion_Graf_Lin_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Graf_Lin_3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Descripcion_Graf_Lin_3Column) = value
            End Set
        End Property

        Public Property Dto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Dto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Dto1Column) = value
            End Set
        End Property

        Public Property Dto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Dto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Dto2Column) = value
            End Set
        End Property

        Public Property Dto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Dto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto3' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Dto3Column) = value
            End Set
        End Property

        Public Property Dto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Dto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto4' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Dto4Column) = value
            End Set
        End Property

        Public Property Dto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Dto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto5' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Dto5Column) = value
            End Set
        End Property

        Public Property AplicarDtosDelArticuloEn_Proporciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.AplicarDtosDelArticuloEn_ProporcionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Proporciones' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.AplicarDtosDelArticuloEn_ProporcionesColumn) = value
            End Set
        End Property

        Public Property AplicarDtosDelArticuloEn_Combinados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.AplicarDtosDelArticuloEn_CombinadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Combinados' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.AplicarDtosDelArticuloEn_CombinadosColumn) = value
            End Set
        End Property

        Public Property AplicarDtosDelArticuloEn_Tyc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.AplicarDtosDelArticuloEn_TycColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Tyc' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.AplicarDtosDelArticuloEn_TycColumn) = value
            End Set
        End Property

        Public Property Oferta2_Dep_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta2_Dep_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_Dep_Regalo' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta2_Dep_RegaloColumn) = value
            End Set
        End Property

        Public Property NO_VenderComoInvitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.NO_VenderComoInvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_VenderComoInvitacion' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.NO_VenderComoInvitacionColumn) = value
            End Set
        End Property

        Public Property Oferta2_TipoPrecio_Primeras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.Oferta2_TipoPrecio_PrimerasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oferta2_TipoPrecio_Primeras' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.Oferta2_TipoPrecio_PrimerasColumn) = value
            End Set
        End Property

        Public Property RegimenIvaForzado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.RegimenIvaForzadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegimenIvaForzado' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.RegimenIvaForzadoColumn) = value
            End Set
        End Property

        Public Property AplicarDtosDelArticuloEn_Fastfood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.AplicarDtosDelArticuloEn_FastfoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Fastfood' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.AplicarDtosDelArticuloEn_FastfoodColumn) = value
            End Set
        End Property

        Public Property AplicarDtosDelArticuloEn_Tratamientos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Articulos.AplicarDtosDelArticuloEn_TratamientosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtosDelArticuloEn_Tratamientos' in table 'Tpv_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Articulos.AplicarDtosDelArticuloEn_TratamientosColumn) = value
            End Set
        End Property
    End Class

    Public Class Tpv_ArticulosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Tpv_ArticulosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Tpv_ArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Tpv_ArticulosRow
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

    Partial Public Class FormasDePagoDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "FormasDePago"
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

        Public ReadOnly Property TicketFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketFactura
            End Get
        End Property

        Public ReadOnly Property OrdenEnPantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdenEnPantalla
            End Get
        End Property

        Public ReadOnly Property NumeroEnTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroEnTerminal
            End Get
        End Property

        Public ReadOnly Property Sumar_Importe_Aviso_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumar_Importe_Aviso_Caja
            End Get
        End Property

        Public ReadOnly Property Pagos_No_AcumulablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagos_No_Acumulables
            End Get
        End Property

        Public ReadOnly Property Tipo_FPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_FP
            End Get
        End Property

        Public ReadOnly Property FormaPago_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago_Destino
            End Get
        End Property

        Public ReadOnly Property Tipo_FP_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_FP_Destino
            End Get
        End Property

        Public ReadOnly Property Tipo_PasarelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Pasarela
            End Get
        End Property

        Public ReadOnly Property FP_SinCambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFP_SinCambio
            End Get
        End Property

        Public ReadOnly Property Recibo_BancarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibo_Bancario
            End Get
        End Property

        Public ReadOnly Property EmitirVencimientos_SinRecibosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmitirVencimientos_SinRecibos
            End Get
        End Property

        Public ReadOnly Property Activar_Divisa_GibraltarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Divisa_Gibraltar
            End Get
        End Property

        Public ReadOnly Property UnaLibra_x_Euros_GibraltarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnaLibra_x_Euros_Gibraltar
            End Get
        End Property

        Public ReadOnly Property Tipo_Pasarela_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Pasarela_Web
            End Get
        End Property

        Public ReadOnly Property NoAbrirCajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoAbrirCajon
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FormasDePagoRow
            Get
                Return CType(Me.Rows(index),FormasDePagoRow)
            End Get
        End Property

        Public Overloads Sub AddFormasDePagoRow(ByVal row As FormasDePagoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFormasDePagoRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal TicketFactura As Boolean, ByVal OrdenEnPantalla As Short, ByVal NumeroEnTerminal As Short, ByVal Sumar_Importe_Aviso_Caja As Boolean, ByVal Pagos_No_Acumulables As Boolean, ByVal Tipo_FP As Decimal, ByVal FormaPago_Destino As Decimal, ByVal Tipo_FP_Destino As Decimal, ByVal Tipo_Pasarela As Decimal, ByVal FP_SinCambio As Boolean, ByVal Recibo_Bancario As Boolean, ByVal EmitirVencimientos_SinRecibos As Boolean, ByVal Activar_Divisa_Gibraltar As Boolean, ByVal UnaLibra_x_Euros_Gibraltar As Decimal, ByVal Tipo_Pasarela_Web As Decimal, ByVal NoAbrirCajon As Boolean) As FormasDePagoRow
            Dim rowFormasDePagoRow As FormasDePagoRow = CType(Me.NewRow,FormasDePagoRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, TicketFactura, OrdenEnPantalla, NumeroEnTerminal, Sumar_Importe_Aviso_Caja, Pagos_No_Acumulables, Tipo_FP, FormaPago_Destino, Tipo_FP_Destino, Tipo_Pasarela, FP_SinCambio, Recibo_Bancario, EmitirVencimientos_SinRecibos, Activar_Divisa_Gibraltar, UnaLibra_x_Euros_Gibraltar, Tipo_Pasarela_Web, NoAbrirCajon}
            rowFormasDePagoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFormasDePagoRow)
            Return rowFormasDePagoRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As FormasDePagoRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),FormasDePagoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FormasDePagoDataTable = CType(MyBase.Clone,FormasDePagoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FormasDePagoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTicketFactura = MyBase.Columns("TicketFactura")
            Me.columnOrdenEnPantalla = MyBase.Columns("OrdenEnPantalla")
            Me.columnNumeroEnTerminal = MyBase.Columns("NumeroEnTerminal")
            Me.columnSumar_Importe_Aviso_Caja = MyBase.Columns("Sumar_Importe_Aviso_Caja")
            Me.columnPagos_No_Acumulables = MyBase.Columns("Pagos_No_Acumulables")
            Me.columnTipo_FP = MyBase.Columns("Tipo_FP")
            Me.columnFormaPago_Destino = MyBase.Columns("FormaPago_Destino")
            Me.columnTipo_FP_Destino = MyBase.Columns("Tipo_FP_Destino")
            Me.columnTipo_Pasarela = MyBase.Columns("Tipo_Pasarela")
            Me.columnFP_SinCambio = MyBase.Columns("FP_SinCambio")
            Me.columnRecibo_Bancario = MyBase.Columns("Recibo_Bancario")
            Me.columnEmitirVencimientos_SinRecibos = MyBase.Columns("EmitirVencimientos_SinRecibos")
            Me.columnActivar_Divisa_Gibraltar = MyBase.Columns("Activar_Divisa_Gibraltar")
            Me.columnUnaLibra_x_Euros_Gibraltar = MyBase.Columns("UnaLibra_x_Euros_Gibraltar")
            Me.columnTipo_Pasarela_Web = MyBase.Columns("Tipo_Pasarela_Web")
            Me.columnNoAbrirCajon = MyBase.Columns("NoAbrirCajon")
        End Sub
    End Class

    Partial Public Class FormasDePagoRow
        Inherits Global.System.Data.DataRow

        Private tableFormasDePago As FormasDePagoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFormasDePago = CType(Me.Table,FormasDePagoDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.DescripcionColumn) = value
            End Set
        End Property

        Public Property Sumar_Importe_Aviso_Caja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Sumar_Importe_Aviso_CajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sumar_Importe_Aviso_Caja' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Sumar_Importe_Aviso_CajaColumn) = value
            End Set
        End Property

        Public Property Pagos_No_Acumulables() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Pagos_No_AcumulablesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pagos_No_Acumulables' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Pagos_No_AcumulablesColumn) = value
            End Set
        End Property

        Public Property Tipo_FP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Tipo_FPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_FP' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Tipo_FPColumn) = value
            End Set
        End Property

        Public Property FormaPago_Destino() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.FormaPago_DestinoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago_Destino' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.FormaPago_DestinoColumn) = value
            End Set
        End Property

        Public Property Tipo_Pasarela() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Tipo_PasarelaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Pasarela' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Tipo_PasarelaColumn) = value
            End Set
        End Property

        Public Property FP_SinCambio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.FP_SinCambioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FP_SinCambio' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.FP_SinCambioColumn) = value
            End Set
        End Property

        Public Property Recibo_Bancario() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Recibo_BancarioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibo_Bancario' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Recibo_BancarioColumn) = value
            End Set
        End Property

        Public Property EmitirVencimientos_SinRecibos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.EmitirVencimientos_SinRecibosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmitirVencimientos_SinRecibos' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.EmitirVencimientos_SinRecibosColumn) = value
            End Set
        End Property

        Public Property Activar_Divisa_Gibraltar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Activar_Divisa_GibraltarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Divisa_Gibraltar' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Activar_Divisa_GibraltarColumn) = value
            End Set
        End Property

        Public Property UnaLibra_x_Euros_Gibraltar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.UnaLibra_x_Euros_GibraltarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnaLibra_x_Euros_Gibraltar' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.UnaLibra_x_Euros_GibraltarColumn) = value
            End Set
        End Property

        Public Property Tipo_Pasarela_Web() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Tipo_Pasarela_WebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Pasarela_Web' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Tipo_Pasarela_WebColumn) = value
            End Set
        End Property

        Public Property NoAbrirCajon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.NoAbrirCajonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoAbrirCajon' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.NoAbrirCajonColumn) = value
            End Set
        End Property
    End Class

    Public Class FormasDePagoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FormasDePagoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FormasDePagoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FormasDePagoRow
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

    Partial Public Class ParametrosDelTerminalDataTable

        Public ReadOnly Property Forma_Pago1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago1
            End Get
        End Property

        Public ReadOnly Property Forma_Pago2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago2
            End Get
        End Property

        Public ReadOnly Property Forma_Pago3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago3
            End Get
        End Property

        Public ReadOnly Property Forma_Pago4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago4
            End Get
        End Property

        Public ReadOnly Property Forma_Pago5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago5
            End Get
        End Property

        Public ReadOnly Property Forma_Pago6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago6
            End Get
        End Property

        Public ReadOnly Property Forma_Pago7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago7
            End Get
        End Property

        Public ReadOnly Property Forma_Pago8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago8
            End Get
        End Property

        Public ReadOnly Property Forma_Pago9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago9
            End Get
        End Property

        Public ReadOnly Property Forma_Pago10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago10
            End Get
        End Property

        Public ReadOnly Property Perfil_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil_Plus
            End Get
        End Property

        Public ReadOnly Property DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuento
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Personal
            End Get
        End Property

        Public ReadOnly Property Camarero_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Defecto
            End Get
        End Property

        Public ReadOnly Property Salon_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Defecto
            End Get
        End Property

        Public ReadOnly Property MaxiPantalla_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxiPantalla_Defecto
            End Get
        End Property

        Public ReadOnly Property Desactivar_Combinado_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesactivar_Combinado_Auto
            End Get
        End Property

        Public ReadOnly Property NoDesactivar_Combinado_AL_Cerrar_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoDesactivar_Combinado_AL_Cerrar_Ticket
            End Get
        End Property

        Public ReadOnly Property Visualizar_Camarero_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizar_Camarero_Comanda
            End Get
        End Property

        Public ReadOnly Property Visualizar_Nivel_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizar_Nivel_Comandas
            End Get
        End Property

        Public ReadOnly Property CamarerosTerminal_CamarerosGeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarerosTerminal_CamarerosGeneral
            End Get
        End Property

        Public ReadOnly Property Sistema_AccesosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSistema_Accesos
            End Get
        End Property

        Public ReadOnly Property Pago_DirectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPago_Directo
            End Get
        End Property

        Public ReadOnly Property Forma_Pago_Directo_TarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago_Directo_Tarjeta
            End Get
        End Property

        Public ReadOnly Property Cerrar_Sin_ImprimirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCerrar_Sin_Imprimir
            End Get
        End Property

        Public ReadOnly Property Empleado_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Grafico
            End Get
        End Property

        Public ReadOnly Property Imp_Aviso_Caja1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aviso_Caja1
            End Get
        End Property

        Public ReadOnly Property Imp_Aviso_Caja2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aviso_Caja2
            End Get
        End Property

        Public ReadOnly Property Imp_Aviso_Caja3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aviso_Caja3
            End Get
        End Property

        Public ReadOnly Property Mejor_Precio_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMejor_Precio_Cliente
            End Get
        End Property

        Public ReadOnly Property Pedir_ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Comensales
            End Get
        End Property

        Public ReadOnly Property Cantidad_SolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Sola
            End Get
        End Property

        Public ReadOnly Property Aparca_Tic_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAparca_Tic_Empleado
            End Get
        End Property

        Public ReadOnly Property Coment_Tic_AparcadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComent_Tic_Aparcados
            End Get
        End Property

        Public ReadOnly Property Imprimir_Comprobante_AparcarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprimir_Comprobante_Aparcar
            End Get
        End Property

        Public ReadOnly Property Activar_Menus_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Menus_Auto
            End Get
        End Property

        Public ReadOnly Property Activar_FastFood_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_FastFood_Auto
            End Get
        End Property

        Public ReadOnly Property Comentario_Repeticiones_TicFacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Repeticiones_TicFac
            End Get
        End Property

        Public ReadOnly Property Numero_Max_Repeticiones_TicFacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Max_Repeticiones_TicFac
            End Get
        End Property

        Public ReadOnly Property Texto_Emision_ComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Emision_Comprobante
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Linea_Inicial1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Linea_Inicial1
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Linea_Inicial2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Linea_Inicial2
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Cortesia_Linea1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Cortesia_Linea1
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Cortesia_Linea2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Cortesia_Linea2
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Linea_Final1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Linea_Final1
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Linea_Final2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Linea_Final2
            End Get
        End Property

        Public ReadOnly Property Tiempo_Display_Mensaje_CortesiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempo_Display_Mensaje_Cortesia
            End Get
        End Property

        Public ReadOnly Property Activar_Fondo_EsperaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Fondo_Espera
            End Get
        End Property

        Public ReadOnly Property Fondo_Espera_Salon_ImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFondo_Espera_Salon_Imagen
            End Get
        End Property

        Public ReadOnly Property Fondo_Espera_Tiempo_ActivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFondo_Espera_Tiempo_Activacion
            End Get
        End Property

        Public ReadOnly Property Fondo_Espera_Ruta_ImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFondo_Espera_Ruta_Imagen
            End Get
        End Property

        Public ReadOnly Property Tiempo_Bloqueo_AutomaticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempo_Bloqueo_Automatico
            End Get
        End Property

        Public ReadOnly Property Password_BloqueoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword_Bloqueo
            End Get
        End Property

        Public ReadOnly Property Imprimir_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprimir_Ticket
            End Get
        End Property

        Public ReadOnly Property Impresora_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Impresion_Cocina_En_Todas_Las_ImpresorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresion_Cocina_En_Todas_Las_Impresoras
            End Get
        End Property

        Public ReadOnly Property Destacar_Articulos_En_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestacar_Articulos_En_Cocina
            End Get
        End Property

        Public ReadOnly Property Recuperar_Empleado_Ultima_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecuperar_Empleado_Ultima_Linea
            End Get
        End Property

        Public ReadOnly Property No_Permitir_Cambio_Empleado_Por_OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion
            End Get
        End Property

        Public ReadOnly Property Control_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Empleados
            End Get
        End Property

        Public ReadOnly Property Empleados_Solo_Con_DispositivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleados_Solo_Con_Dispositivo
            End Get
        End Property

        Public ReadOnly Property Activar_HoraFelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_HoraFeliz
            End Get
        End Property

        Public ReadOnly Property OmitirPrecio_ActivarDosxUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOmitirPrecio_ActivarDosxUno
            End Get
        End Property

        Public ReadOnly Property Activar_Diseno_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Diseno_Barra
            End Get
        End Property

        Public ReadOnly Property Diseno_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Barra
            End Get
        End Property

        Public ReadOnly Property Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy
            End Get
        End Property

        Public ReadOnly Property Utilizar_Conf_ImpAux_DeSalones_Para_HandysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilizar_Conf_ImpAux_DeSalones_Para_Handys
            End Get
        End Property

        Public ReadOnly Property AlRecuperar_TicAparcadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlRecuperar_TicAparcado
            End Get
        End Property

        Public ReadOnly Property Referencia_TicAparcadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia_TicAparcado
            End Get
        End Property

        Public ReadOnly Property Con_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_Suplementos
            End Get
        End Property

        Public ReadOnly Property Con_Dto_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_Dto_Linea
            End Get
        End Property

        Public ReadOnly Property Peticion_CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeticion_Cambio
            End Get
        End Property

        Public ReadOnly Property Peticion_Cambio_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeticion_Cambio_Mesas
            End Get
        End Property

        Public ReadOnly Property Tipo_AgrupacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion
            End Get
        End Property

        Public ReadOnly Property Almacen_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen_Salida
            End Get
        End Property

        Public ReadOnly Property Numero_Identificacion_LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Identificacion_Local
            End Get
        End Property

        Public ReadOnly Property Depar_Defecto_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepar_Defecto_Suplementos
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Regalo
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_SDO
            End Get
        End Property

        Public ReadOnly Property Pedir_Motivo_AbonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Motivo_Abonos
            End Get
        End Property

        Public ReadOnly Property Pedir_Motivo_AnulacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Motivo_Anulaciones
            End Get
        End Property

        Public ReadOnly Property Diseno_ValesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Vales
            End Get
        End Property

        Public ReadOnly Property Ticket_Regalo_TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicket_Regalo_Tda
            End Get
        End Property

        Public ReadOnly Property Diseno_Ticket_Regalo_TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Ticket_Regalo_Tda
            End Get
        End Property

        Public ReadOnly Property Nombre_Precio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Precio1
            End Get
        End Property

        Public ReadOnly Property Nombre_Precio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Precio2
            End Get
        End Property

        Public ReadOnly Property Nombre_Precio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Precio3
            End Get
        End Property

        Public ReadOnly Property Nombre_Precio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Precio4
            End Get
        End Property

        Public ReadOnly Property Nombre_Precio5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Precio5
            End Get
        End Property

        Public ReadOnly Property Motivo_RegularizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo_Regularizacion
            End Get
        End Property

        Public ReadOnly Property VisualizacionDisplayPesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizacionDisplayPeso
            End Get
        End Property

        Public ReadOnly Property Modo_BalanzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModo_Balanza
            End Get
        End Property

        Public ReadOnly Property Informes_Nombre_EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformes_Nombre_Empresa
            End Get
        End Property

        Public ReadOnly Property Informes_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformes_Direccion
            End Get
        End Property

        Public ReadOnly Property Informes_PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformes_Poblacion
            End Get
        End Property

        Public ReadOnly Property Informes_NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformes_Nif
            End Get
        End Property

        Public ReadOnly Property Mantener_PrecioManual_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMantener_PrecioManual_Barra
            End Get
        End Property

        Public ReadOnly Property Mantener_PrecioManual_SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMantener_PrecioManual_Salon
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_EntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Entradas
            End Get
        End Property

        Public ReadOnly Property Activar_Control_ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Control_Consumiciones
            End Get
        End Property

        Public ReadOnly Property Diseno_EntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Entradas
            End Get
        End Property

        Public ReadOnly Property Diseno_ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Consumiciones
            End Get
        End Property

        Public ReadOnly Property Lunes_HoraIni_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunes_HoraIni_NoMenores
            End Get
        End Property

        Public ReadOnly Property Lunes_HoraFin_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunes_HoraFin_NoMenores
            End Get
        End Property

        Public ReadOnly Property Martes_HoraIni_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMartes_HoraIni_NoMenores
            End Get
        End Property

        Public ReadOnly Property Martes_HoraFin_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMartes_HoraFin_NoMenores
            End Get
        End Property

        Public ReadOnly Property Miercoles_HoraIni_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiercoles_HoraIni_NoMenores
            End Get
        End Property

        Public ReadOnly Property Miercoles_HoraFin_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiercoles_HoraFin_NoMenores
            End Get
        End Property

        Public ReadOnly Property Jueves_HoraIni_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJueves_HoraIni_NoMenores
            End Get
        End Property

        Public ReadOnly Property Jueves_HoraFin_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJueves_HoraFin_NoMenores
            End Get
        End Property

        Public ReadOnly Property Viernes_HoraIni_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViernes_HoraIni_NoMenores
            End Get
        End Property

        Public ReadOnly Property Viernes_HoraFin_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViernes_HoraFin_NoMenores
            End Get
        End Property

        Public ReadOnly Property Sabado_HoraIni_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSabado_HoraIni_NoMenores
            End Get
        End Property

        Public ReadOnly Property Sabado_HoraFin_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSabado_HoraFin_NoMenores
            End Get
        End Property

        Public ReadOnly Property Domingo_HoraIni_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomingo_HoraIni_NoMenores
            End Get
        End Property

        Public ReadOnly Property Domingo_HoraFin_NoMenoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomingo_HoraFin_NoMenores
            End Get
        End Property

        Public ReadOnly Property Serie_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Albaranes
            End Get
        End Property

        Public ReadOnly Property Iva_Incluido_Albaranes_GestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva_Incluido_Albaranes_Gestion
            End Get
        End Property

        Public ReadOnly Property IvaArticulo_IvaCliente_Albaranes_GestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaArticulo_IvaCliente_Albaranes_Gestion
            End Get
        End Property

        Public ReadOnly Property Num_Copias_Facturas_GestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Copias_Facturas_Gestion
            End Get
        End Property

        Public ReadOnly Property Diseno_Albaranes_GestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Albaranes_Gestion
            End Get
        End Property

        Public ReadOnly Property Diseno_Albaranes_NoValorados_GestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Albaranes_NoValorados_Gestion
            End Get
        End Property

        Public ReadOnly Property Diseno_Facturas_GestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Facturas_Gestion
            End Get
        End Property

        Public ReadOnly Property Diseno_GuardarropaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Guardarropa
            End Get
        End Property

        Public ReadOnly Property Diseno_BonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Bonos
            End Get
        End Property

        Public ReadOnly Property Repartidor_PorDefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepartidor_PorDefecto
            End Get
        End Property

        Public ReadOnly Property Diseno_ChequeRegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_ChequeRegalo
            End Get
        End Property

        Public ReadOnly Property DevoluIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevoluIVA
            End Get
        End Property

        Public ReadOnly Property Impresora_Pedidos_AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Pedidos_Almacen
            End Get
        End Property

        Public ReadOnly Property Imp_Aux_AgruparPLUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aux_AgruparPLUS
            End Get
        End Property

        Public ReadOnly Property Codigo_Plantilla_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Plantilla_Com
            End Get
        End Property

        Public ReadOnly Property Tipo_Iva_Albaranes_GestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Iva_Albaranes_Gestion
            End Get
        End Property

        Public ReadOnly Property Impresora_DocumentosGestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_DocumentosGestion
            End Get
        End Property

        Public ReadOnly Property AvisarSiClienteConTicketsPendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisarSiClienteConTicketsPendientes
            End Get
        End Property

        Public ReadOnly Property BorrarDisplayDespuesDeTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorrarDisplayDespuesDeTicket
            End Get
        End Property

        Public ReadOnly Property Imp_Aux_GenerarCambioAlModificarUnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aux_GenerarCambioAlModificarUnidades
            End Get
        End Property

        Public ReadOnly Property Pedir_Motivo_InvitacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Motivo_Invitaciones
            End Get
        End Property

        Public ReadOnly Property Perfil_SuTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil_SuTurno
            End Get
        End Property

        Public ReadOnly Property Diseno_EncargosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Encargos
            End Get
        End Property

        Public ReadOnly Property Esperar_Avisos_JalsavelndaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsperar_Avisos_Jalsavelnda
            End Get
        End Property

        Public ReadOnly Property Codigo_LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Local
            End Get
        End Property

        Public ReadOnly Property Diseno_Avisos_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Avisos_Cocina
            End Get
        End Property

        Public ReadOnly Property Salon_Utilizable1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Utilizable1
            End Get
        End Property

        Public ReadOnly Property Salon_Utilizable2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Utilizable2
            End Get
        End Property

        Public ReadOnly Property Salon_Utilizable3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Utilizable3
            End Get
        End Property

        Public ReadOnly Property Salon_Utilizable4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Utilizable4
            End Get
        End Property

        Public ReadOnly Property Salon_Utilizable5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Utilizable5
            End Get
        End Property

        Public ReadOnly Property Trabajar_ConTodosLosSalonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrabajar_ConTodosLosSalones
            End Get
        End Property

        Public ReadOnly Property Multiseleccion_LineasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultiseleccion_Lineas
            End Get
        End Property

        Public ReadOnly Property ImpAux_Imprimir_Aviso_TraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAux_Imprimir_Aviso_Traspaso
            End Get
        End Property

        Public ReadOnly Property ImpAux_Diseno_Aviso_TraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAux_Diseno_Aviso_Traspaso
            End Get
        End Property

        Public ReadOnly Property Perfil_ColoresTPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil_ColoresTPV
            End Get
        End Property

        Public ReadOnly Property Codigo_Config_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Config_Email
            End Get
        End Property

        Public ReadOnly Property Obligatorio_EntrarComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatorio_EntrarComensales
            End Get
        End Property

        Public ReadOnly Property VisualizarOpcion_EnviosEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizarOpcion_EnviosEmail
            End Get
        End Property

        Public ReadOnly Property TipoOrdenacion_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOrdenacion_Empleados
            End Get
        End Property

        Public ReadOnly Property Pedir_Motivo_AnulacionesComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Motivo_AnulacionesComprobante
            End Get
        End Property

        Public ReadOnly Property Pedir_Motivo_AnulacionesCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Motivo_AnulacionesCocina
            End Get
        End Property

        Public ReadOnly Property ImpAux_Imprimir_BaseFFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAux_Imprimir_BaseFF
            End Get
        End Property

        Public ReadOnly Property TipoOrdenacion_ImpAuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOrdenacion_ImpAux
            End Get
        End Property

        Public ReadOnly Property Almacen_Salida_Comandas_ExternasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen_Salida_Comandas_Externas
            End Get
        End Property

        Public ReadOnly Property Pedir_Cod_InformativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Cod_Informativo
            End Get
        End Property

        Public ReadOnly Property Asignar_CPCli_A_CodInformativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsignar_CPCli_A_CodInformativo
            End Get
        End Property

        Public ReadOnly Property ConCliente_FSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConCliente_FS
            End Get
        End Property

        Public ReadOnly Property ConCliente_ALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConCliente_AL
            End Get
        End Property

        Public ReadOnly Property ConCliente_FAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConCliente_FA
            End Get
        End Property

        Public ReadOnly Property Nombre_Almacen_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Almacen_Salida
            End Get
        End Property

        Public ReadOnly Property Nombre_Almacen_Salida_ExternasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Almacen_Salida_Externas
            End Get
        End Property

        Public ReadOnly Property ImpAux_TipoRecepcionAvisosMonitorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAux_TipoRecepcionAvisosMonitor
            End Get
        End Property

        Public ReadOnly Property MonitorDeEntrega_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitorDeEntrega_Activo
            End Get
        End Property

        Public ReadOnly Property Direccion_MonitorDeEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_MonitorDeEntrega
            End Get
        End Property

        Public ReadOnly Property AvisoBarra_MonitorDeEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisoBarra_MonitorDeEntrega
            End Get
        End Property

        Public ReadOnly Property AvisoMesas_MonitorDeEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisoMesas_MonitorDeEntrega
            End Get
        End Property

        Public ReadOnly Property FormaPago_ParaErroresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago_ParaErrores
            End Get
        End Property

        Public ReadOnly Property OpcionParaCerrarAlCobrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcionParaCerrarAlCobrar
            End Get
        End Property

        Public ReadOnly Property AbrirCajonDespuesDeCerrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbrirCajonDespuesDeCerrar
            End Get
        End Property

        Public ReadOnly Property DesactivarPagoDirectoConsumoPersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesactivarPagoDirectoConsumoPersonal
            End Get
        End Property

        Public ReadOnly Property VisualizarEtiquetaComprobanteEnTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizarEtiquetaComprobanteEnTpv
            End Get
        End Property

        Public ReadOnly Property ImpAux_PresupuestosTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAux_PresupuestosTpv
            End Get
        End Property

        Public ReadOnly Property Diseno_PresupuestosTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_PresupuestosTpv
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ParametrosDelTerminalRow
            Get
                Return CType(Me.Rows(index),ParametrosDelTerminalRow)
            End Get
        End Property

        Public Function NewParametrosDelTerminalRow() As ParametrosDelTerminalRow
            Return CType(Me.NewRow,ParametrosDelTerminalRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParametrosDelTerminalRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParametrosDelTerminalRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ParametrosDelTerminalRowChanged(Me, New ParametrosDelTerminalRowChangeEvent(CType(e.Row,ParametrosDelTerminalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ParametrosDelTerminalRowChanging(Me, New ParametrosDelTerminalRowChangeEvent(CType(e.Row,ParametrosDelTerminalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ParametrosDelTerminalRowDeleted(Me, New ParametrosDelTerminalRowChangeEvent(CType(e.Row,ParametrosDelTerminalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ParametrosDelTerminalRowDeleting(Me, New ParametrosDelTerminalRowChangeEvent(CType(e.Row,ParametrosDelTerminalRow), e.Action))
        End Sub

        Public Sub RemoveParametrosDelTerminalRow(ByVal row As ParametrosDelTerminalRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ParametrosDelTerminalRow
        Inherits Global.System.Data.DataRow

        Private tableParametrosDelTerminal As ParametrosDelTerminalDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParametrosDelTerminal = CType(Me.Table,ParametrosDelTerminalDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.DescripcionColumn) = value
            End Set
        End Property

        Public Property Impresora_Comprobante_Tic_Aparc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Impresora_Comprobante_Tic_AparcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Comprobante_Tic_Aparc' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Impresora_Comprobante_Tic_AparcColumn) = value
            End Set
        End Property

        Public Property Diseno_Comprobante_Tic_Aparc() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Diseno_Comprobante_Tic_AparcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Comprobante_Tic_Aparc' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Diseno_Comprobante_Tic_AparcColumn) = value
            End Set
        End Property

        Public Property Impresora_Cajon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Impresora_CajonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Cajon' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Impresora_CajonColumn) = value
            End Set
        End Property

        Public Property Impresora_Informes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Impresora_InformesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Informes' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Impresora_InformesColumn) = value
            End Set
        End Property

        Public Property Impresora_Display() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Impresora_DisplayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Display' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Impresora_DisplayColumn) = value
            End Set
        End Property

        Public Property Forma_Pago1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Forma_Pago1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago1' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Forma_Pago1Column) = value
            End Set
        End Property

        Public Property Forma_Pago2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Forma_Pago2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago2' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Forma_Pago2Column) = value
            End Set
        End Property

        Public Property Forma_Pago3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Forma_Pago3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago3' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Forma_Pago3Column) = value
            End Set
        End Property

        Public Property Forma_Pago4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Forma_Pago4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago4' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Forma_Pago4Column) = value
            End Set
        End Property

        Public Property Forma_Pago5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Forma_Pago5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago5' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Forma_Pago5Column) = value
            End Set
        End Property

        Public Property Forma_Pago6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Forma_Pago6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago6' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Forma_Pago6Column) = value
            End Set
        End Property

        Public Property Forma_Pago7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Forma_Pago7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago7' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Forma_Pago7Column) = value
            End Set
        End Property

        Public Property Forma_Pago8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Forma_Pago8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago8' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Forma_Pago8Column) = value
            End Set
        End Property

        Public Property Forma_Pago9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Forma_Pago9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago9' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Forma_Pago9Column) = value
            End Set
        End Property

        Public Property Forma_Pago10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Forma_Pago10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago10' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Forma_Pago10Column) = value
            End Set
        End Property

        Public Property Perfil_Plus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Perfil_PlusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil_Plus' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Perfil_PlusColumn) = value
            End Set
        End Property

        Public Property Descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.DescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descuento' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.DescuentoColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Personal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Tipo_Precio_PersonalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Personal' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Tipo_Precio_PersonalColumn) = value
            End Set
        End Property

        Public Property Camarero_Defecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Camarero_DefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Defecto' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Camarero_DefectoColumn) = value
            End Set
        End Property

        Public Property Salon_Defecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Salon_DefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Defecto' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Salon_DefectoColumn) = value
            End Set
        End Property

        Public Property MaxiPantalla_Defecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.MaxiPantalla_DefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxiPantalla_Defecto' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.MaxiPantalla_DefectoColumn) = value
            End Set
        End Property

        Public Property Desactivar_Combinado_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Desactivar_Combinado_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desactivar_Combinado_Auto' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Desactivar_Combinado_AutoColumn) = value
            End Set
        End Property

        Public Property NoDesactivar_Combinado_AL_Cerrar_Ticket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.NoDesactivar_Combinado_AL_Cerrar_TicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoDesactivar_Combinado_AL_Cerrar_Ticket' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.NoDesactivar_Combinado_AL_Cerrar_TicketColumn) = value
            End Set
        End Property

        Public Property Visualizar_Camarero_Comanda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Visualizar_Camarero_ComandaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visualizar_Camarero_Comanda' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Visualizar_Camarero_ComandaColumn) = value
            End Set
        End Property

        Public Property Visualizar_Nivel_Comandas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Visualizar_Nivel_ComandasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visualizar_Nivel_Comandas' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Visualizar_Nivel_ComandasColumn) = value
            End Set
        End Property

        Public Property CamarerosTerminal_CamarerosGeneral() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.CamarerosTerminal_CamarerosGeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CamarerosTerminal_CamarerosGeneral' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.CamarerosTerminal_CamarerosGeneralColumn) = value
            End Set
        End Property

        Public Property Pago_Directo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Pago_DirectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pago_Directo' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Pago_DirectoColumn) = value
            End Set
        End Property

        Public Property Forma_Pago_Directo_Tarjeta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Forma_Pago_Directo_TarjetaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago_Directo_Tarjeta' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Forma_Pago_Directo_TarjetaColumn) = value
            End Set
        End Property

        Public Property Cerrar_Sin_Imprimir() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Cerrar_Sin_ImprimirColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cerrar_Sin_Imprimir' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Cerrar_Sin_ImprimirColumn) = value
            End Set
        End Property

        Public Property Empleado_Grafico() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Empleado_GraficoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Grafico' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Empleado_GraficoColumn) = value
            End Set
        End Property

        Public Property Imp_Aviso_Caja1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Imp_Aviso_Caja1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aviso_Caja1' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Imp_Aviso_Caja1Column) = value
            End Set
        End Property

        Public Property Imp_Aviso_Caja2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Imp_Aviso_Caja2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aviso_Caja2' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Imp_Aviso_Caja2Column) = value
            End Set
        End Property

        Public Property Imp_Aviso_Caja3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Imp_Aviso_Caja3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aviso_Caja3' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Imp_Aviso_Caja3Column) = value
            End Set
        End Property

        Public Property Mejor_Precio_Cliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Mejor_Precio_ClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mejor_Precio_Cliente' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Mejor_Precio_ClienteColumn) = value
            End Set
        End Property

        Public Property Pedir_Comensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Pedir_ComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Comensales' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Pedir_ComensalesColumn) = value
            End Set
        End Property

        Public Property Cantidad_Sola() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Cantidad_SolaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Sola' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Cantidad_SolaColumn) = value
            End Set
        End Property

        Public Property Aparca_Tic_Empleado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Aparca_Tic_EmpleadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aparca_Tic_Empleado' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Aparca_Tic_EmpleadoColumn) = value
            End Set
        End Property

        Public Property Coment_Tic_Aparcados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Coment_Tic_AparcadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coment_Tic_Aparcados' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Coment_Tic_AparcadosColumn) = value
            End Set
        End Property

        Public Property Imprimir_Comprobante_Aparcar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Imprimir_Comprobante_AparcarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imprimir_Comprobante_Aparcar' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Imprimir_Comprobante_AparcarColumn) = value
            End Set
        End Property

        Public Property Activar_Menus_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Activar_Menus_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Menus_Auto' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Activar_Menus_AutoColumn) = value
            End Set
        End Property

        Public Property Activar_FastFood_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Activar_FastFood_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_FastFood_Auto' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Activar_FastFood_AutoColumn) = value
            End Set
        End Property

        Public Property Comentario_Repeticiones_TicFac() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Comentario_Repeticiones_TicFacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Repeticiones_TicFac' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Comentario_Repeticiones_TicFacColumn) = value
            End Set
        End Property

        Public Property Numero_Max_Repeticiones_TicFac() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Numero_Max_Repeticiones_TicFacColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Max_Repeticiones_TicFac' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Numero_Max_Repeticiones_TicFacColumn) = value
            End Set
        End Property

        Public Property Texto_Emision_Comprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Texto_Emision_ComprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Emision_Comprobante' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Texto_Emision_ComprobanteColumn) = value
            End Set
        End Property

        Public Property Texto_Display_Linea_Inicial1() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Texto_Display_Linea_Inicial1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Linea_Inicial1' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Texto_Display_Linea_Inicial1Column) = value
            End Set
        End Property

        Public Property Texto_Display_Linea_Inicial2() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Texto_Display_Linea_Inicial2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Linea_Inicial2' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Texto_Display_Linea_Inicial2Column) = value
            End Set
        End Property

        Public Property Texto_Display_Cortesia_Linea1() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Texto_Display_Cortesia_Linea1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Cortesia_Linea1' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Texto_Display_Cortesia_Linea1Column) = value
            End Set
        End Property

        Public Property Texto_Display_Cortesia_Linea2() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Texto_Display_Cortesia_Linea2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Cortesia_Linea2' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Texto_Display_Cortesia_Linea2Column) = value
            End Set
        End Property

        Public Property Texto_Display_Linea_Final1() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Texto_Display_Linea_Final1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Linea_Final1' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Texto_Display_Linea_Final1Column) = value
            End Set
        End Property

        Public Property Texto_Display_Linea_Final2() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Texto_Display_Linea_Final2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Linea_Final2' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Texto_Display_Linea_Final2Column) = value
            End Set
        End Property

        Public Property Tiempo_Display_Mensaje_Cortesia() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Tiempo_Display_Mensaje_CortesiaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tiempo_Display_Mensaje_Cortesia' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Tiempo_Display_Mensaje_CortesiaColumn) = value
            End Set
        End Property

        Public Property Activar_Fondo_Espera() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Activar_Fondo_EsperaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Fondo_Espera' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Activar_Fondo_EsperaColumn) = value
            End Set
        End Property

        Public Property Fondo_Espera_Salon_Imagen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Fondo_Espera_Salon_ImagenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fondo_Espera_Salon_Imagen' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Fondo_Espera_Salon_ImagenColumn) = value
            End Set
        End Property

        Public Property Fondo_Espera_Tiempo_Activacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Fondo_Espera_Tiempo_ActivacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fondo_Espera_Tiempo_Activacion' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Fondo_Espera_Tiempo_ActivacionColumn) = value
            End Set
        End Property

        Public Property Fondo_Espera_Ruta_Imagen() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Fondo_Espera_Ruta_ImagenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fondo_Espera_Ruta_Imagen' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Fondo_Espera_Ruta_ImagenColumn) = value
            End Set
        End Property

        Public Property Tiempo_Bloqueo_Automatico() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Tiempo_Bloqueo_AutomaticoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tiempo_Bloqueo_Automatico' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Tiempo_Bloqueo_AutomaticoColumn) = value
            End Set
        End Property

        Public Property Password_Bloqueo() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Password_BloqueoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password_Bloqueo' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Password_BloqueoColumn) = value
            End Set
        End Property

        Public Property Imprimir_Ticket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Imprimir_TicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imprimir_Ticket' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Imprimir_TicketColumn) = value
            End Set
        End Property

        Public Property Impresora_Auxiliar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Impresora_AuxiliarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Auxiliar' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Impresora_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Impresion_Cocina_En_Todas_Las_Impresoras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Impresion_Cocina_En_Todas_Las_ImpresorasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresion_Cocina_En_Todas_Las_Impresoras' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Impresion_Cocina_En_Todas_Las_ImpresorasColumn) = value
            End Set
        End Property

        Public Property Destacar_Articulos_En_Cocina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Destacar_Articulos_En_CocinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Destacar_Articulos_En_Cocina' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Destacar_Articulos_En_CocinaColumn) = value
            End Set
        End Property

        Public Property Recuperar_Empleado_Ultima_Linea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Recuperar_Empleado_Ultima_LineaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recuperar_Empleado_Ultima_Linea' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Recuperar_Empleado_Ultima_LineaColumn) = value
            End Set
        End Property

        Public Property No_Permitir_Cambio_Empleado_Por_Operacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.No_Permitir_Cambio_Empleado_Por_OperacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Permitir_Cambio_Empleado_Por_Operacion' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.No_Permitir_Cambio_Empleado_Por_OperacionColumn) = value
            End Set
        End Property

        Public Property Control_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Control_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Empleados' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Control_EmpleadosColumn) = value
            End Set
        End Property

        Public Property Empleados_Solo_Con_Dispositivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Empleados_Solo_Con_DispositivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleados_Solo_Con_Dispositivo' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Empleados_Solo_Con_DispositivoColumn) = value
            End Set
        End Property

        Public Property Activar_HoraFeliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Activar_HoraFelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_HoraFeliz' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Activar_HoraFelizColumn) = value
            End Set
        End Property

        Public Property OmitirPrecio_ActivarDosxUno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.OmitirPrecio_ActivarDosxUnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OmitirPrecio_ActivarDosxUno' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.OmitirPrecio_ActivarDosxUnoColumn) = value
            End Set
        End Property

        Public Property Activar_Diseno_Barra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Activar_Diseno_BarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Diseno_Barra' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Activar_Diseno_BarraColumn) = value
            End Set
        End Property

        Public Property Diseno_Barra() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Diseno_BarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Barra' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Diseno_BarraColumn) = value
            End Set
        End Property

        Public Property Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandyColumn) = value
            End Set
        End Property

        Public Property Utilizar_Conf_ImpAux_DeSalones_Para_Handys() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Utilizar_Conf_ImpAux_DeSalones_Para_HandysColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilizar_Conf_ImpAux_DeSalones_Para_Handys' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Utilizar_Conf_ImpAux_DeSalones_Para_HandysColumn) = value
            End Set
        End Property

        Public Property AlRecuperar_TicAparcado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.AlRecuperar_TicAparcadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlRecuperar_TicAparcado' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.AlRecuperar_TicAparcadoColumn) = value
            End Set
        End Property

        Public Property Referencia_TicAparcado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Referencia_TicAparcadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referencia_TicAparcado' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Referencia_TicAparcadoColumn) = value
            End Set
        End Property

        Public Property Con_Suplementos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Con_SuplementosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Con_Suplementos' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Con_SuplementosColumn) = value
            End Set
        End Property

        Public Property Con_Dto_Linea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Con_Dto_LineaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Con_Dto_Linea' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Con_Dto_LineaColumn) = value
            End Set
        End Property

        Public Property Peticion_Cambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Peticion_CambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peticion_Cambio' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Peticion_CambioColumn) = value
            End Set
        End Property

        Public Property Peticion_Cambio_Mesas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Peticion_Cambio_MesasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peticion_Cambio_Mesas' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Peticion_Cambio_MesasColumn) = value
            End Set
        End Property

        Public Property Tipo_Agrupacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Tipo_AgrupacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Tipo_AgrupacionColumn) = value
            End Set
        End Property

        Public Property Almacen_Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Almacen_SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen_Salida' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Almacen_SalidaColumn) = value
            End Set
        End Property

        Public Property Numero_Identificacion_Local() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Numero_Identificacion_LocalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Identificacion_Local' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Numero_Identificacion_LocalColumn) = value
            End Set
        End Property

        Public Property Depar_Defecto_Suplementos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Depar_Defecto_SuplementosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Depar_Defecto_Suplementos' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Depar_Defecto_SuplementosColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Tipo_Precio_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Regalo' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Tipo_Precio_RegaloColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Tipo_Precio_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_SDO' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Tipo_Precio_SDOColumn) = value
            End Set
        End Property

        Public Property Pedir_Motivo_Abonos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Pedir_Motivo_AbonosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Motivo_Abonos' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Pedir_Motivo_AbonosColumn) = value
            End Set
        End Property

        Public Property Pedir_Motivo_Anulaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Pedir_Motivo_AnulacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Motivo_Anulaciones' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Pedir_Motivo_AnulacionesColumn) = value
            End Set
        End Property

        Public Property Diseno_Vales() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Diseno_ValesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Vales' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Diseno_ValesColumn) = value
            End Set
        End Property

        Public Property Ticket_Regalo_Tda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Ticket_Regalo_TdaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ticket_Regalo_Tda' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Ticket_Regalo_TdaColumn) = value
            End Set
        End Property

        Public Property Nombre_Precio1() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Nombre_Precio1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Precio1' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Nombre_Precio1Column) = value
            End Set
        End Property

        Public Property Nombre_Precio2() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Nombre_Precio2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Precio2' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Nombre_Precio2Column) = value
            End Set
        End Property

        Public Property Nombre_Precio3() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Nombre_Precio3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Precio3' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Nombre_Precio3Column) = value
            End Set
        End Property

        Public Property Nombre_Precio4() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Nombre_Precio4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Precio4' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Nombre_Precio4Column) = value
            End Set
        End Property

        Public Property Nombre_Precio5() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Nombre_Precio5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Precio5' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Nombre_Precio5Column) = value
            End Set
        End Property

        Public Property Motivo_Regularizacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Motivo_RegularizacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo_Regularizacion' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Motivo_RegularizacionColumn) = value
            End Set
        End Property

        Public Property VisualizacionDisplayPeso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.VisualizacionDisplayPesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisualizacionDisplayPeso' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.VisualizacionDisplayPesoColumn) = value
            End Set
        End Property

        Public Property Modo_Balanza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Modo_BalanzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modo_Balanza' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Modo_BalanzaColumn) = value
            End Set
        End Property

        Public Property Informes_Nombre_Empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Informes_Nombre_EmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Informes_Nombre_Empresa' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Informes_Nombre_EmpresaColumn) = value
            End Set
        End Property

        Public Property Informes_Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Informes_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Informes_Direccion' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Informes_DireccionColumn) = value
            End Set
        End Property

        Public Property Informes_Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Informes_PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Informes_Poblacion' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Informes_PoblacionColumn) = value
            End Set
        End Property

        Public Property Informes_Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Informes_NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Informes_Nif' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Informes_NifColumn) = value
            End Set
        End Property

        Public Property Mantener_PrecioManual_Barra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Mantener_PrecioManual_BarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mantener_PrecioManual_Barra' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Mantener_PrecioManual_BarraColumn) = value
            End Set
        End Property

        Public Property Mantener_PrecioManual_Salon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Mantener_PrecioManual_SalonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mantener_PrecioManual_Salon' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Mantener_PrecioManual_SalonColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Entradas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Tipo_Precio_EntradasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Entradas' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Tipo_Precio_EntradasColumn) = value
            End Set
        End Property

        Public Property Activar_Control_Consumiciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Activar_Control_ConsumicionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Control_Consumiciones' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Activar_Control_ConsumicionesColumn) = value
            End Set
        End Property

        Public Property Serie_Albaranes() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Serie_AlbaranesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Albaranes' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Serie_AlbaranesColumn) = value
            End Set
        End Property

        Public Property Diseno_Guardarropa() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Diseno_GuardarropaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Guardarropa' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Diseno_GuardarropaColumn) = value
            End Set
        End Property

        Public Property Diseno_Bonos() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Diseno_BonosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Bonos' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Diseno_BonosColumn) = value
            End Set
        End Property

        Public Property Repartidor_PorDefecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Repartidor_PorDefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repartidor_PorDefecto' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Repartidor_PorDefectoColumn) = value
            End Set
        End Property

        Public Property Diseno_ChequeRegalo() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Diseno_ChequeRegaloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_ChequeRegalo' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Diseno_ChequeRegaloColumn) = value
            End Set
        End Property

        Public Property DevoluIVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.DevoluIVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DevoluIVA' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.DevoluIVAColumn) = value
            End Set
        End Property

        Public Property Impresora_Pedidos_Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Impresora_Pedidos_AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Pedidos_Almacen' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Impresora_Pedidos_AlmacenColumn) = value
            End Set
        End Property

        Public Property Imp_Aux_AgruparPLUS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Imp_Aux_AgruparPLUSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aux_AgruparPLUS' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Imp_Aux_AgruparPLUSColumn) = value
            End Set
        End Property

        Public Property Codigo_Plantilla_Com() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Codigo_Plantilla_ComColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Plantilla_Com' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Codigo_Plantilla_ComColumn) = value
            End Set
        End Property

        Public Property Impresora_DocumentosGestion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Impresora_DocumentosGestionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_DocumentosGestion' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Impresora_DocumentosGestionColumn) = value
            End Set
        End Property

        Public Property AvisarSiClienteConTicketsPendientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.AvisarSiClienteConTicketsPendientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisarSiClienteConTicketsPendientes' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.AvisarSiClienteConTicketsPendientesColumn) = value
            End Set
        End Property

        Public Property BorrarDisplayDespuesDeTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.BorrarDisplayDespuesDeTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorrarDisplayDespuesDeTicket' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.BorrarDisplayDespuesDeTicketColumn) = value
            End Set
        End Property

        Public Property Imp_Aux_GenerarCambioAlModificarUnidades() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Imp_Aux_GenerarCambioAlModificarUnidadesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aux_GenerarCambioAlModificarUnidades' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Imp_Aux_GenerarCambioAlModificarUnidadesColumn) = value
            End Set
        End Property

        Public Property Pedir_Motivo_Invitaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Pedir_Motivo_InvitacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Motivo_Invitaciones' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Pedir_Motivo_InvitacionesColumn) = value
            End Set
        End Property

        Public Property Perfil_SuTurno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Perfil_SuTurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil_SuTurno' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Perfil_SuTurnoColumn) = value
            End Set
        End Property

        Public Property Diseno_Encargos() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Diseno_EncargosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Encargos' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Diseno_EncargosColumn) = value
            End Set
        End Property

        Public Property Esperar_Avisos_Jalsavelnda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Esperar_Avisos_JalsavelndaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Esperar_Avisos_Jalsavelnda' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Esperar_Avisos_JalsavelndaColumn) = value
            End Set
        End Property

        Public Property Codigo_Local() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Codigo_LocalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Local' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Codigo_LocalColumn) = value
            End Set
        End Property

        Public Property Diseno_Avisos_Cocina() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Diseno_Avisos_CocinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Avisos_Cocina' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Diseno_Avisos_CocinaColumn) = value
            End Set
        End Property

        Public Property Salon_Utilizable1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Salon_Utilizable1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Utilizable1' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Salon_Utilizable1Column) = value
            End Set
        End Property

        Public Property Salon_Utilizable2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Salon_Utilizable2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Utilizable2' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Salon_Utilizable2Column) = value
            End Set
        End Property

        Public Property Salon_Utilizable3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Salon_Utilizable3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Utilizable3' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Salon_Utilizable3Column) = value
            End Set
        End Property

        Public Property Salon_Utilizable4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Salon_Utilizable4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Utilizable4' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Salon_Utilizable4Column) = value
            End Set
        End Property

        Public Property Salon_Utilizable5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Salon_Utilizable5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Utilizable5' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Salon_Utilizable5Column) = value
            End Set
        End Property

        Public Property Trabajar_ConTodosLosSalones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Trabajar_ConTodosLosSalonesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trabajar_ConTodosLosSalones' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Trabajar_ConTodosLosSalonesColumn) = value
            End Set
        End Property

        Public Property Multiseleccion_Lineas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Multiseleccion_LineasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Multiseleccion_Lineas' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Multiseleccion_LineasColumn) = value
            End Set
        End Property

        Public Property ImpAux_Imprimir_Aviso_Traspaso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.ImpAux_Imprimir_Aviso_TraspasoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpAux_Imprimir_Aviso_Traspaso' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.ImpAux_Imprimir_Aviso_TraspasoColumn) = value
            End Set
        End Property

        Public Property ImpAux_Diseno_Aviso_Traspaso() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.ImpAux_Diseno_Aviso_TraspasoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpAux_Diseno_Aviso_Traspaso' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.ImpAux_Diseno_Aviso_TraspasoColumn) = value
            End Set
        End Property

        Public Property Perfil_ColoresTPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Perfil_ColoresTPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil_ColoresTPV' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Perfil_ColoresTPVColumn) = value
            End Set
        End Property

        Public Property Codigo_Config_Email() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Codigo_Config_EmailColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Config_Email' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Codigo_Config_EmailColumn) = value
            End Set
        End Property

        Public Property Obligatorio_EntrarComensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Obligatorio_EntrarComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obligatorio_EntrarComensales' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Obligatorio_EntrarComensalesColumn) = value
            End Set
        End Property

        Public Property VisualizarOpcion_EnviosEmail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.VisualizarOpcion_EnviosEmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisualizarOpcion_EnviosEmail' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.VisualizarOpcion_EnviosEmailColumn) = value
            End Set
        End Property

        Public Property TipoOrdenacion_Empleados() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.TipoOrdenacion_EmpleadosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoOrdenacion_Empleados' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.TipoOrdenacion_EmpleadosColumn) = value
            End Set
        End Property

        Public Property Pedir_Motivo_AnulacionesComprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Pedir_Motivo_AnulacionesComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Motivo_AnulacionesComprobante' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Pedir_Motivo_AnulacionesComprobanteColumn) = value
            End Set
        End Property

        Public Property Pedir_Motivo_AnulacionesCocina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Pedir_Motivo_AnulacionesCocinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Motivo_AnulacionesCocina' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Pedir_Motivo_AnulacionesCocinaColumn) = value
            End Set
        End Property

        Public Property ImpAux_Imprimir_BaseFF() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.ImpAux_Imprimir_BaseFFColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpAux_Imprimir_BaseFF' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.ImpAux_Imprimir_BaseFFColumn) = value
            End Set
        End Property

        Public Property TipoOrdenacion_ImpAux() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.TipoOrdenacion_ImpAuxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoOrdenacion_ImpAux' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.TipoOrdenacion_ImpAuxColumn) = value
            End Set
        End Property

        Public Property Almacen_Salida_Comandas_Externas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Almacen_Salida_Comandas_ExternasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen_Salida_Comandas_Externas' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Almacen_Salida_Comandas_ExternasColumn) = value
            End Set
        End Property

        Public Property Pedir_Cod_Informativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Pedir_Cod_InformativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Cod_Informativo' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Pedir_Cod_InformativoColumn) = value
            End Set
        End Property

        Public Property Asignar_CPCli_A_CodInformativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Asignar_CPCli_A_CodInformativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Asignar_CPCli_A_CodInformativo' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Asignar_CPCli_A_CodInformativoColumn) = value
            End Set
        End Property

        Public Property ConCliente_FS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.ConCliente_FSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConCliente_FS' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.ConCliente_FSColumn) = value
            End Set
        End Property

        Public Property ConCliente_AL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.ConCliente_ALColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConCliente_AL' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.ConCliente_ALColumn) = value
            End Set
        End Property

        Public Property ConCliente_FA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.ConCliente_FAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConCliente_FA' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.ConCliente_FAColumn) = value
            End Set
        End Property

        Public Property ImpAux_TipoRecepcionAvisosMonitor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.ImpAux_TipoRecepcionAvisosMonitorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpAux_TipoRecepcionAvisosMonitor' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.ImpAux_TipoRecepcionAvisosMonitorColumn) = value
            End Set
        End Property

        Public Property MonitorDeEntrega_Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.MonitorDeEntrega_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonitorDeEntrega_Activo' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.MonitorDeEntrega_ActivoColumn) = value
            End Set
        End Property

        Public Property Direccion_MonitorDeEntrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Direccion_MonitorDeEntregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_MonitorDeEntrega' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Direccion_MonitorDeEntregaColumn) = value
            End Set
        End Property

        Public Property AvisoBarra_MonitorDeEntrega() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.AvisoBarra_MonitorDeEntregaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisoBarra_MonitorDeEntrega' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.AvisoBarra_MonitorDeEntregaColumn) = value
            End Set
        End Property

        Public Property AvisoMesas_MonitorDeEntrega() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.AvisoMesas_MonitorDeEntregaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisoMesas_MonitorDeEntrega' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.AvisoMesas_MonitorDeEntregaColumn) = value
            End Set
        End Property

        Public Property FormaPago_ParaErrores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.FormaPago_ParaErroresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago_ParaErrores' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.FormaPago_ParaErroresColumn) = value
            End Set
        End Property

        Public Property OpcionParaCerrarAlCobrar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.OpcionParaCerrarAlCobrarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpcionParaCerrarAlCobrar' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.OpcionParaCerrarAlCobrarColumn) = value
            End Set
        End Property

        Public Property AbrirCajonDespuesDeCerrar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.AbrirCajonDespuesDeCerrarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AbrirCajonDespuesDeCerrar' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.AbrirCajonDespuesDeCerrarColumn) = value
            End Set
        End Property

        Public Property DesactivarPagoDirectoConsumoPersonal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.DesactivarPagoDirectoConsumoPersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesactivarPagoDirectoConsumoPersonal' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.DesactivarPagoDirectoConsumoPersonalColumn) = value
            End Set
        End Property

        Public Property VisualizarEtiquetaComprobanteEnTpv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.VisualizarEtiquetaComprobanteEnTpvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisualizarEtiquetaComprobanteEnTpv' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.VisualizarEtiquetaComprobanteEnTpvColumn) = value
            End Set
        End Property

        Public Property ImpAux_PresupuestosTpv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.ImpAux_PresupuestosTpvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpAux_PresupuestosTpv' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.ImpAux_PresupuestosTpvColumn) = value
            End Set
        End Property

        Public Property Diseno_PresupuestosTpv() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosDelTerminal.Diseno_PresupuestosTpvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_PresupuestosTpv' in table 'ParametrosDelTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosDelTerminal.Diseno_PresupuestosTpvColumn) = value
            End Set
        End Property
    End Class

    Public Class ParametrosDelTerminalRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ParametrosDelTerminalRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ParametrosDelTerminalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ParametrosDelTerminalRow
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
    Public Delegate Sub Tpv_ArticulosTyCPreciosRowChangeEventHandler(ByVal sender As Object, ByVal e As Tpv_ArticulosTyCPreciosRowChangeEvent)

    Partial Public Class Tpv_ArticulosTyCPreciosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tpv_ArticulosTyCPreciosRow)

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnD1 As Global.System.Data.DataColumn

        Private columnD2 As Global.System.Data.DataColumn

        Private columnD3 As Global.System.Data.DataColumn

        Private columnPVP1 As Global.System.Data.DataColumn

        Private columnPVP2 As Global.System.Data.DataColumn

        Private columnPVP3 As Global.System.Data.DataColumn

        Private columnPVP4 As Global.System.Data.DataColumn

        Private columnPVP5 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Tpv_ArticulosTyCPrecios"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property

        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Tpv_ArticulosTyCPreciosRow
            Get
                Return CType(Me.Rows(index),Tpv_ArticulosTyCPreciosRow)
            End Get
        End Property

        Public Event Tpv_ArticulosTyCPreciosRowChanging As Tpv_ArticulosTyCPreciosRowChangeEventHandler

        Public Event Tpv_ArticulosTyCPreciosRowChanged As Tpv_ArticulosTyCPreciosRowChangeEventHandler

        Public Event Tpv_ArticulosTyCPreciosRowDeleting As Tpv_ArticulosTyCPreciosRowChangeEventHandler

        Public Event Tpv_ArticulosTyCPreciosRowDeleted As Tpv_ArticulosTyCPreciosRowChangeEventHandler

        Public Overloads Sub AddTpv_ArticulosTyCPreciosRow(ByVal row As Tpv_ArticulosTyCPreciosRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByArticuloD1D2D3(ByVal Articulo As Decimal, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal) As Tpv_ArticulosTyCPreciosRow
            Return CType(Me.Rows.Find(New Object() {Articulo, D1, D2, D3}),Tpv_ArticulosTyCPreciosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tpv_ArticulosTyCPreciosDataTable = CType(MyBase.Clone,Tpv_ArticulosTyCPreciosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tpv_ArticulosTyCPreciosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
        End Sub

        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArticulo, Me.columnD1, Me.columnD2, Me.columnD3}, true))
            Me.columnArticulo.AllowDBNull = false
            Me.columnD1.AllowDBNull = false
            Me.columnD2.AllowDBNull = false
            Me.columnD3.AllowDBNull = false
        End Sub

        Public Function NewTpv_ArticulosTyCPreciosRow() As Tpv_ArticulosTyCPreciosRow
            Return CType(Me.NewRow,Tpv_ArticulosTyCPreciosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tpv_ArticulosTyCPreciosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tpv_ArticulosTyCPreciosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tpv_ArticulosTyCPreciosRowChanged(Me, New Tpv_ArticulosTyCPreciosRowChangeEvent(CType(e.Row,Tpv_ArticulosTyCPreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tpv_ArticulosTyCPreciosRowChanging(Me, New Tpv_ArticulosTyCPreciosRowChangeEvent(CType(e.Row,Tpv_ArticulosTyCPreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tpv_ArticulosTyCPreciosRowDeleted(Me, New Tpv_ArticulosTyCPreciosRowChangeEvent(CType(e.Row,Tpv_ArticulosTyCPreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tpv_ArticulosTyCPreciosRowDeleting(Me, New Tpv_ArticulosTyCPreciosRowChangeEvent(CType(e.Row,Tpv_ArticulosTyCPreciosRow), e.Action))
        End Sub

        Public Sub RemoveTpv_ArticulosTyCPreciosRow(ByVal row As Tpv_ArticulosTyCPreciosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Tpv_ArticulosTyCPreciosRow
        Inherits Global.System.Data.DataRow

        Private tableTpv_ArticulosTyCPrecios As Tpv_ArticulosTyCPreciosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTpv_ArticulosTyCPrecios = CType(Me.Table,Tpv_ArticulosTyCPreciosDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyCPrecios.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Tpv_ArticulosTyCPrecios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyCPrecios.ArticuloColumn) = value
            End Set
        End Property

        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyCPrecios.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'Tpv_ArticulosTyCPrecios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyCPrecios.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyCPrecios.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'Tpv_ArticulosTyCPrecios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyCPrecios.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyCPrecios.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'Tpv_ArticulosTyCPrecios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyCPrecios.D3Column) = value
            End Set
        End Property

        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyCPrecios.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'Tpv_ArticulosTyCPrecios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyCPrecios.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyCPrecios.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'Tpv_ArticulosTyCPrecios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyCPrecios.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyCPrecios.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'Tpv_ArticulosTyCPrecios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyCPrecios.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyCPrecios.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'Tpv_ArticulosTyCPrecios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyCPrecios.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyCPrecios.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'Tpv_ArticulosTyCPrecios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyCPrecios.PVP5Column) = value
            End Set
        End Property

        Public Function IsPVP1Null() As Boolean
            Return Me.IsNull(Me.tableTpv_ArticulosTyCPrecios.PVP1Column)
        End Function

        Public Sub SetPVP1Null()
            Me(Me.tableTpv_ArticulosTyCPrecios.PVP1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPVP2Null() As Boolean
            Return Me.IsNull(Me.tableTpv_ArticulosTyCPrecios.PVP2Column)
        End Function

        Public Sub SetPVP2Null()
            Me(Me.tableTpv_ArticulosTyCPrecios.PVP2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPVP3Null() As Boolean
            Return Me.IsNull(Me.tableTpv_ArticulosTyCPrecios.PVP3Column)
        End Function

        Public Sub SetPVP3Null()
            Me(Me.tableTpv_ArticulosTyCPrecios.PVP3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPVP4Null() As Boolean
            Return Me.IsNull(Me.tableTpv_ArticulosTyCPrecios.PVP4Column)
        End Function

        Public Sub SetPVP4Null()
            Me(Me.tableTpv_ArticulosTyCPrecios.PVP4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPVP5Null() As Boolean
            Return Me.IsNull(Me.tableTpv_ArticulosTyCPrecios.PVP5Column)
        End Function

        Public Sub SetPVP5Null()
            Me(Me.tableTpv_ArticulosTyCPrecios.PVP5Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Tpv_ArticulosTyCPreciosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Tpv_ArticulosTyCPreciosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Tpv_ArticulosTyCPreciosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Tpv_ArticulosTyCPreciosRow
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


    ' Tpv_ArticulosTyC: the size/colour/cup definition lines of an article (Articulos_TyC_Definicion
    ' with the article's definition switches and names), as the point of sale's selection screens
    ' bind them. EmpleadosParaTpvLecturas: the employees handed to the till's employee selection
    ' (no caller reads a column of it).

    Public Delegate Sub Tpv_ArticulosTyCRowChangeEventHandler(ByVal sender As Object, ByVal e As Tpv_ArticulosTyCRowChangeEvent)
    Partial Public Class Tpv_ArticulosTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tpv_ArticulosTyCRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnNumD As Global.System.Data.DataColumn
        Private columnIdLinea As Global.System.Data.DataColumn
        Private columnPosicion_Visual As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnActivar_DefinicionTyC_1 As Global.System.Data.DataColumn
        Private columnNombre_DefinicionTyC_1 As Global.System.Data.DataColumn
        Private columnActivar_DefinicionTyC_2 As Global.System.Data.DataColumn
        Private columnNombre_DefinicionTyC_2 As Global.System.Data.DataColumn
        Private columnActivar_DefinicionTyC_3 As Global.System.Data.DataColumn
        Private columnNombre_DefinicionTyC_3 As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "Tpv_ArticulosTyC"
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

        Public ReadOnly Property NumDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumD
            End Get
        End Property

        Public ReadOnly Property IdLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdLinea
            End Get
        End Property

        Public ReadOnly Property Posicion_VisualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion_Visual
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property Activar_DefinicionTyC_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_DefinicionTyC_1
            End Get
        End Property

        Public ReadOnly Property Nombre_DefinicionTyC_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_DefinicionTyC_1
            End Get
        End Property

        Public ReadOnly Property Activar_DefinicionTyC_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_DefinicionTyC_2
            End Get
        End Property

        Public ReadOnly Property Nombre_DefinicionTyC_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_DefinicionTyC_2
            End Get
        End Property

        Public ReadOnly Property Activar_DefinicionTyC_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_DefinicionTyC_3
            End Get
        End Property

        Public ReadOnly Property Nombre_DefinicionTyC_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_DefinicionTyC_3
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Tpv_ArticulosTyCRow
            Get
                Return CType(Me.Rows(index),Tpv_ArticulosTyCRow)
            End Get
        End Property

        Public Event Tpv_ArticulosTyCRowChanging As Tpv_ArticulosTyCRowChangeEventHandler

        Public Event Tpv_ArticulosTyCRowChanged As Tpv_ArticulosTyCRowChangeEventHandler

        Public Event Tpv_ArticulosTyCRowDeleting As Tpv_ArticulosTyCRowChangeEventHandler

        Public Event Tpv_ArticulosTyCRowDeleted As Tpv_ArticulosTyCRowChangeEventHandler

        Public Overloads Sub AddTpv_ArticulosTyCRow(ByVal row As Tpv_ArticulosTyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTpv_ArticulosTyCRow(ByVal Codigo As Decimal, ByVal NumD As Decimal, ByVal IdLinea As Decimal, ByVal Posicion_Visual As Decimal, ByVal Articulo As Decimal, ByVal Activar_DefinicionTyC_1 As Boolean, ByVal Nombre_DefinicionTyC_1 As String, ByVal Activar_DefinicionTyC_2 As Boolean, ByVal Nombre_DefinicionTyC_2 As String, ByVal Activar_DefinicionTyC_3 As Boolean, ByVal Nombre_DefinicionTyC_3 As String, ByVal Descripcion As String) As Tpv_ArticulosTyCRow
            Dim rowTpv_ArticulosTyCRow As Tpv_ArticulosTyCRow = CType(Me.NewRow,Tpv_ArticulosTyCRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, NumD, IdLinea, Posicion_Visual, Articulo, Activar_DefinicionTyC_1, Nombre_DefinicionTyC_1, Activar_DefinicionTyC_2, Nombre_DefinicionTyC_2, Activar_DefinicionTyC_3, Nombre_DefinicionTyC_3, Descripcion}
            rowTpv_ArticulosTyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTpv_ArticulosTyCRow)
            Return rowTpv_ArticulosTyCRow
        End Function

        Public Function FindByCodigoNumDIdLinea(ByVal Codigo As Decimal, ByVal NumD As Decimal, ByVal IdLinea As Decimal) As Tpv_ArticulosTyCRow
            Return CType(Me.Rows.Find(New Object() {Codigo, NumD, IdLinea}),Tpv_ArticulosTyCRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tpv_ArticulosTyCDataTable = CType(MyBase.Clone,Tpv_ArticulosTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tpv_ArticulosTyCDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNumD = MyBase.Columns("NumD")
            Me.columnIdLinea = MyBase.Columns("IdLinea")
            Me.columnPosicion_Visual = MyBase.Columns("Posicion_Visual")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnActivar_DefinicionTyC_1 = MyBase.Columns("Activar_DefinicionTyC_1")
            Me.columnNombre_DefinicionTyC_1 = MyBase.Columns("Nombre_DefinicionTyC_1")
            Me.columnActivar_DefinicionTyC_2 = MyBase.Columns("Activar_DefinicionTyC_2")
            Me.columnNombre_DefinicionTyC_2 = MyBase.Columns("Nombre_DefinicionTyC_2")
            Me.columnActivar_DefinicionTyC_3 = MyBase.Columns("Activar_DefinicionTyC_3")
            Me.columnNombre_DefinicionTyC_3 = MyBase.Columns("Nombre_DefinicionTyC_3")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNumD = New Global.System.Data.DataColumn("NumD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumD)
            Me.columnIdLinea = New Global.System.Data.DataColumn("IdLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdLinea)
            Me.columnPosicion_Visual = New Global.System.Data.DataColumn("Posicion_Visual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion_Visual)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnActivar_DefinicionTyC_1 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_1)
            Me.columnNombre_DefinicionTyC_1 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_1)
            Me.columnActivar_DefinicionTyC_2 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_2)
            Me.columnNombre_DefinicionTyC_2 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_2)
            Me.columnActivar_DefinicionTyC_3 = New Global.System.Data.DataColumn("Activar_DefinicionTyC_3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_DefinicionTyC_3)
            Me.columnNombre_DefinicionTyC_3 = New Global.System.Data.DataColumn("Nombre_DefinicionTyC_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_DefinicionTyC_3)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnNumD, Me.columnIdLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnNumD.AllowDBNull = false
            Me.columnIdLinea.AllowDBNull = false
        End Sub

        Public Function NewTpv_ArticulosTyCRow() As Tpv_ArticulosTyCRow
            Return CType(Me.NewRow,Tpv_ArticulosTyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tpv_ArticulosTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tpv_ArticulosTyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tpv_ArticulosTyCRowChanged(Me, New Tpv_ArticulosTyCRowChangeEvent(CType(e.Row,Tpv_ArticulosTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tpv_ArticulosTyCRowChanging(Me, New Tpv_ArticulosTyCRowChangeEvent(CType(e.Row,Tpv_ArticulosTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tpv_ArticulosTyCRowDeleted(Me, New Tpv_ArticulosTyCRowChangeEvent(CType(e.Row,Tpv_ArticulosTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tpv_ArticulosTyCRowDeleting(Me, New Tpv_ArticulosTyCRowChangeEvent(CType(e.Row,Tpv_ArticulosTyCRow), e.Action))
        End Sub

        Public Sub RemoveTpv_ArticulosTyCRow(ByVal row As Tpv_ArticulosTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Tpv_ArticulosTyCRow
        Inherits Global.System.Data.DataRow

        Private tableTpv_ArticulosTyC As Tpv_ArticulosTyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTpv_ArticulosTyC = CType(Me.Table,Tpv_ArticulosTyCDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.CodigoColumn) = value
            End Set
        End Property

        Public Property NumD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.NumDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumD' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.NumDColumn) = value
            End Set
        End Property

        Public Property IdLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.IdLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdLinea' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.IdLineaColumn) = value
            End Set
        End Property

        Public Property Posicion_Visual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.Posicion_VisualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion_Visual' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.Posicion_VisualColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.ArticuloColumn) = value
            End Set
        End Property

        Public Property Activar_DefinicionTyC_1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.Activar_DefinicionTyC_1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_DefinicionTyC_1' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.Activar_DefinicionTyC_1Column) = value
            End Set
        End Property

        Public Property Nombre_DefinicionTyC_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.Nombre_DefinicionTyC_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_DefinicionTyC_1' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.Nombre_DefinicionTyC_1Column) = value
            End Set
        End Property

        Public Property Activar_DefinicionTyC_2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.Activar_DefinicionTyC_2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_DefinicionTyC_2' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.Activar_DefinicionTyC_2Column) = value
            End Set
        End Property

        Public Property Nombre_DefinicionTyC_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.Nombre_DefinicionTyC_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_DefinicionTyC_2' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.Nombre_DefinicionTyC_2Column) = value
            End Set
        End Property

        Public Property Activar_DefinicionTyC_3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.Activar_DefinicionTyC_3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_DefinicionTyC_3' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.Activar_DefinicionTyC_3Column) = value
            End Set
        End Property

        Public Property Nombre_DefinicionTyC_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.Nombre_DefinicionTyC_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_DefinicionTyC_3' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.Nombre_DefinicionTyC_3Column) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_ArticulosTyC.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Tpv_ArticulosTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_ArticulosTyC.DescripcionColumn) = value
            End Set
        End Property
    End Class

    Public Class Tpv_ArticulosTyCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Tpv_ArticulosTyCRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Tpv_ArticulosTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Tpv_ArticulosTyCRow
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

    Public Delegate Sub EmpleadosParaTpvLecturasRowChangeEventHandler(ByVal sender As Object, ByVal e As EmpleadosParaTpvLecturasRowChangeEvent)
    Partial Public Class EmpleadosParaTpvLecturasDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmpleadosParaTpvLecturasRow)
        Public Sub New()
            MyBase.New
            Me.TableName = "EmpleadosParaTpvLecturas"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As EmpleadosParaTpvLecturasRow
            Get
                Return CType(Me.Rows(index),EmpleadosParaTpvLecturasRow)
            End Get
        End Property

        Public Event EmpleadosParaTpvLecturasRowChanging As EmpleadosParaTpvLecturasRowChangeEventHandler

        Public Event EmpleadosParaTpvLecturasRowChanged As EmpleadosParaTpvLecturasRowChangeEventHandler

        Public Event EmpleadosParaTpvLecturasRowDeleting As EmpleadosParaTpvLecturasRowChangeEventHandler

        Public Event EmpleadosParaTpvLecturasRowDeleted As EmpleadosParaTpvLecturasRowChangeEventHandler

        Public Overloads Sub AddEmpleadosParaTpvLecturasRow(ByVal row As EmpleadosParaTpvLecturasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmpleadosParaTpvLecturasDataTable = CType(MyBase.Clone,EmpleadosParaTpvLecturasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmpleadosParaTpvLecturasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewEmpleadosParaTpvLecturasRow() As EmpleadosParaTpvLecturasRow
            Return CType(Me.NewRow,EmpleadosParaTpvLecturasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmpleadosParaTpvLecturasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmpleadosParaTpvLecturasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EmpleadosParaTpvLecturasRowChanged(Me, New EmpleadosParaTpvLecturasRowChangeEvent(CType(e.Row,EmpleadosParaTpvLecturasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EmpleadosParaTpvLecturasRowChanging(Me, New EmpleadosParaTpvLecturasRowChangeEvent(CType(e.Row,EmpleadosParaTpvLecturasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EmpleadosParaTpvLecturasRowDeleted(Me, New EmpleadosParaTpvLecturasRowChangeEvent(CType(e.Row,EmpleadosParaTpvLecturasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EmpleadosParaTpvLecturasRowDeleting(Me, New EmpleadosParaTpvLecturasRowChangeEvent(CType(e.Row,EmpleadosParaTpvLecturasRow), e.Action))
        End Sub

        Public Sub RemoveEmpleadosParaTpvLecturasRow(ByVal row As EmpleadosParaTpvLecturasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class EmpleadosParaTpvLecturasRow
        Inherits Global.System.Data.DataRow

        Private tableEmpleadosParaTpvLecturas As EmpleadosParaTpvLecturasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmpleadosParaTpvLecturas = CType(Me.Table,EmpleadosParaTpvLecturasDataTable)
        End Sub
    End Class

    Public Class EmpleadosParaTpvLecturasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EmpleadosParaTpvLecturasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As EmpleadosParaTpvLecturasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As EmpleadosParaTpvLecturasRow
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

Namespace DsParametrosTpvTableAdapters

    Partial Public Class Tpv_ArticulosTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Overloads Overridable Function Update(ByVal dataTable As DsParametrosTpv.Tpv_ArticulosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As DsParametrosTpv) As Integer
            Return Me.Adapter.Update(dataSet, "Tpv_Articulos")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace

