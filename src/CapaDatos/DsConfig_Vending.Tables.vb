Option Strict Off
Option Explicit On

' Typed DataSet DsConfig_Vending: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfig_Vending

    Public Delegate Sub Config_VendingRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_VendingRowChangeEvent)

    Public Delegate Sub Config_Vending_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_Vending_LineasRowChangeEvent)

    Public Delegate Sub Config_Vending_FondoPantallaRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_Vending_FondoPantallaRowChangeEvent)

    Public Delegate Sub ModosTrabajoRowChangeEventHandler(ByVal sender As Object, ByVal e As ModosTrabajoRowChangeEvent)

    Partial Public Class Config_VendingDataTable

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

        Public ReadOnly Property PassWordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassWord
            End Get
        End Property

        Public ReadOnly Property Nombre_EstablecimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Establecimiento
            End Get
        End Property

        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_Boton_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Boton_1
            End Get
        End Property

        Public ReadOnly Property Color_Letra_Boton_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra_Boton_1
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_Precio_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Precio_1
            End Get
        End Property

        Public ReadOnly Property Color_Letra_Precio_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra_Precio_1
            End Get
        End Property

        Public ReadOnly Property Color_Circulo_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Circulo_1
            End Get
        End Property

        Public ReadOnly Property Color_Circulo_Seleccionada_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Circulo_Seleccionada_1
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_Boton_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Boton_2
            End Get
        End Property

        Public ReadOnly Property Color_Letra_Boton_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra_Boton_2
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_Precio_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Precio_2
            End Get
        End Property

        Public ReadOnly Property Color_Letra_Precio_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra_Precio_2
            End Get
        End Property

        Public ReadOnly Property Color_Circulo_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Circulo_2
            End Get
        End Property

        Public ReadOnly Property Color_Circulo_Seleccionada_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Circulo_Seleccionada_2
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property FormaPago_TarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago_Tarjeta
            End Get
        End Property

        Public ReadOnly Property MostrarDesc_SelecIdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarDesc_SelecIdioma
            End Get
        End Property

        Public ReadOnly Property Ruta_Bandera_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Bandera_Idioma
            End Get
        End Property

        Public ReadOnly Property Descripcion_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma
            End Get
        End Property

        Public ReadOnly Property CerrarDoc_ConTarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCerrarDoc_ConTarjeta
            End Get
        End Property

        Public ReadOnly Property CerrarDoc_AlContadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCerrarDoc_AlContado
            End Get
        End Property

        Public ReadOnly Property CerrarDoc_PagoEnBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCerrarDoc_PagoEnBarra
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_Boton_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Boton_3
            End Get
        End Property

        Public ReadOnly Property Color_Letra_Boton_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra_Boton_3
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_Precio_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Precio_3
            End Get
        End Property

        Public ReadOnly Property Color_Letra_Precio_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra_Precio_3
            End Get
        End Property

        Public ReadOnly Property Color_Circulo_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Circulo_3
            End Get
        End Property

        Public ReadOnly Property Color_Circulo_Seleccionada_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Circulo_Seleccionada_3
            End Get
        End Property

        Public ReadOnly Property TiempoParaCancelarComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempoParaCancelarComanda
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_PantallaPrincipalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_PantallaPrincipal
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Comanda
            End Get
        End Property

        Public ReadOnly Property Color_Letra_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra_Comanda
            End Get
        End Property

        Public ReadOnly Property Color_Letra_Articulos_SubTitulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra_Articulos_SubTitulos
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_PantallaPacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_PantallaPacks
            End Get
        End Property

        Public ReadOnly Property Color_Letra_Articulos_SubTitulos_PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra_Articulos_SubTitulos_Packs
            End Get
        End Property

        Public ReadOnly Property Mostrar_PunteroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrar_Puntero
            End Get
        End Property

        Public ReadOnly Property Tipo_VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Vending
            End Get
        End Property

        Public ReadOnly Property Departamento_UnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Unico
            End Get
        End Property

        Public ReadOnly Property Cod_Departamento_UnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Departamento_Unico
            End Get
        End Property

        Public ReadOnly Property TiempoTransicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempoTransicion
            End Get
        End Property

        Public ReadOnly Property Descripcion_Modo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Modo1
            End Get
        End Property

        Public ReadOnly Property Comentario_Comanda_Modo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Comanda_Modo1
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Modo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Modo1
            End Get
        End Property

        Public ReadOnly Property Activar_Modo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Modo2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Modo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Modo2
            End Get
        End Property

        Public ReadOnly Property Comentario_Comanda_Modo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Comanda_Modo2
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Modo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Modo2
            End Get
        End Property

        Public ReadOnly Property Num_Perfil_Modo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Perfil_Modo2
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_Modo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Modo2
            End Get
        End Property

        Public ReadOnly Property Empleado_Modo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Modo2
            End Get
        End Property

        Public ReadOnly Property Activar_Modo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Modo3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Modo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Modo3
            End Get
        End Property

        Public ReadOnly Property Comentario_Comanda_Modo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Comanda_Modo3
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Modo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Modo3
            End Get
        End Property

        Public ReadOnly Property Num_Perfil_Modo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Perfil_Modo3
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_Modo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Modo3
            End Get
        End Property

        Public ReadOnly Property Empleado_Modo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Modo3
            End Get
        End Property

        Public ReadOnly Property Color_Nombre_EstablecimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Nombre_Establecimiento
            End Get
        End Property

        Public ReadOnly Property Color_Botones_PantallaPrincipalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Botones_PantallaPrincipal
            End Get
        End Property

        Public ReadOnly Property Color_Botones_PantallaPrincipal_PulsadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Botones_PantallaPrincipal_Pulsado
            End Get
        End Property

        Public ReadOnly Property Color_Botones_PantallaPrincipal_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Botones_PantallaPrincipal_Borde
            End Get
        End Property

        Public ReadOnly Property Articulos_Con_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulos_Con_Borde
            End Get
        End Property

        Public ReadOnly Property Departamentos_Con_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamentos_Con_Borde
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_Boton_Siguiente_DepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_Boton_Siguiente_Dep
            End Get
        End Property

        Public ReadOnly Property Color_Borde_Boton_Siguiente_DepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Borde_Boton_Siguiente_Dep
            End Get
        End Property

        Public ReadOnly Property Color_Botones_PantallaPacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Botones_PantallaPacks
            End Get
        End Property

        Public ReadOnly Property Color_Botones_PantallaPacks_PulsadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Botones_PantallaPacks_Pulsado
            End Get
        End Property

        Public ReadOnly Property Color_Botones_PantallaPacks_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Botones_PantallaPacks_Borde
            End Get
        End Property

        Public ReadOnly Property Color_TotalComanda_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_TotalComanda_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_TotalComanda_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_TotalComanda_Texto
            End Get
        End Property

        Public ReadOnly Property Color_TotalComanda_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_TotalComanda_Borde
            End Get
        End Property

        Public ReadOnly Property Color_TotalPack_FondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_TotalPack_Fondo
            End Get
        End Property

        Public ReadOnly Property Color_TotalPack_TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_TotalPack_Texto
            End Get
        End Property

        Public ReadOnly Property Color_TotalPack_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_TotalPack_Borde
            End Get
        End Property

        Public ReadOnly Property Comanda_Con_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComanda_Con_Borde
            End Get
        End Property

        Public ReadOnly Property Color_Borde_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Borde_Comanda
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Siguiente_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Siguiente_Plus
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Anterior_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Anterior_Plus
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Pago_EfectivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Pago_Efectivo
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Pago_TarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Pago_Tarjeta
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Pago_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Pago_Barra
            End Get
        End Property

        Public ReadOnly Property Color_Texto_Pago_EfectivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Texto_Pago_Efectivo
            End Get
        End Property

        Public ReadOnly Property Color_Texto_Pago_TarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Texto_Pago_Tarjeta
            End Get
        End Property

        Public ReadOnly Property Color_Texto_Pago_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Texto_Pago_Barra
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Siguiente_DepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Siguiente_Dep
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Anterior_DepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Anterior_Dep
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Scroll_Comanda_UpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Scroll_Comanda_Up
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Scroll_Comanda_DownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Scroll_Comanda_Down
            End Get
        End Property

        Public ReadOnly Property Color_Boton_Scroll_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Boton_Scroll_Comanda
            End Get
        End Property

        Public ReadOnly Property Color_Boton_Scroll_Comanda_PulsadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Boton_Scroll_Comanda_Pulsado
            End Get
        End Property

        Public ReadOnly Property Color_Boton_Scroll_Comanda_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Boton_Scroll_Comanda_Borde
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Scroll_Packs_UpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Scroll_Packs_Up
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Scroll_Packs_DownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Scroll_Packs_Down
            End Get
        End Property

        Public ReadOnly Property Color_Boton_Scroll_Packs_PulsadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Boton_Scroll_Packs_Pulsado
            End Get
        End Property

        Public ReadOnly Property Color_Boton_Scroll_PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Boton_Scroll_Packs
            End Get
        End Property

        Public ReadOnly Property Color_Boton_Scroll_Packs_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Boton_Scroll_Packs_Borde
            End Get
        End Property

        Public ReadOnly Property Color_FondoRow_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_FondoRow_Comanda
            End Get
        End Property

        Public ReadOnly Property Color_FondoRowAlternate_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_FondoRowAlternate_Comanda
            End Get
        End Property

        Public ReadOnly Property Color_FondoRowSelected_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_FondoRowSelected_Comanda
            End Get
        End Property

        Public ReadOnly Property Color_LetraRowSelected_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_LetraRowSelected_Comanda
            End Get
        End Property

        Public ReadOnly Property Color_Fondo_GridPacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Fondo_GridPacks
            End Get
        End Property

        Public ReadOnly Property Color_Letra_GridPacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Letra_GridPacks
            End Get
        End Property

        Public ReadOnly Property Color_FondoRow_GridPacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_FondoRow_GridPacks
            End Get
        End Property

        Public ReadOnly Property Color_FondoRowAlternate_GridPacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_FondoRowAlternate_GridPacks
            End Get
        End Property

        Public ReadOnly Property Color_FondoRowSelected_GridPacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_FondoRowSelected_GridPacks
            End Get
        End Property

        Public ReadOnly Property Color_LetraRowSelected_GridPacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_LetraRowSelected_GridPacks
            End Get
        End Property

        Public ReadOnly Property GridPacks_Con_BordeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGridPacks_Con_Borde
            End Get
        End Property

        Public ReadOnly Property Color_Borde_GridPacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Borde_GridPacks
            End Get
        End Property

        Public ReadOnly Property Color_FondoGroupRow_GridPacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_FondoGroupRow_GridPacks
            End Get
        End Property

        Public ReadOnly Property Color_LetraGroupRow_GridPacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_LetraGroupRow_GridPacks
            End Get
        End Property

        Public ReadOnly Property Color_Texto_Modo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Texto_Modo1
            End Get
        End Property

        Public ReadOnly Property Color_Texto_Modo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Texto_Modo2
            End Get
        End Property

        Public ReadOnly Property Color_Texto_Modo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Texto_Modo3
            End Get
        End Property

        Public ReadOnly Property EntradaDeCodigoNumerica_Modo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradaDeCodigoNumerica_Modo1
            End Get
        End Property

        Public ReadOnly Property EntradaDeCodigoNumerica_Modo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradaDeCodigoNumerica_Modo2
            End Get
        End Property

        Public ReadOnly Property EntradaDeCodigoNumerica_Modo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradaDeCodigoNumerica_Modo3
            End Get
        End Property

        Public ReadOnly Property Activar_RecargaTarjetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_RecargaTarjetas
            End Get
        End Property

        Public ReadOnly Property Descripcion_RecargaTarjetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_RecargaTarjetas
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_RecargaTarjetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_RecargaTarjetas
            End Get
        End Property

        Public ReadOnly Property Color_Texto_RecargaTarjetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Texto_RecargaTarjetas
            End Get
        End Property

        Public ReadOnly Property AlContado_DisponibleParaRecargaTarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlContado_DisponibleParaRecargaTarjeta
            End Get
        End Property

        Public ReadOnly Property ConTarjeta_DisponibleParaRecargaTarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConTarjeta_DisponibleParaRecargaTarjeta
            End Get
        End Property

        Public ReadOnly Property CerrarDoc_TarjetaPrepagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCerrarDoc_TarjetaPrepago
            End Get
        End Property

        Public ReadOnly Property Ruta_Grafico_Pago_TarjetaPrepagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico_Pago_TarjetaPrepago
            End Get
        End Property

        Public ReadOnly Property Color_Texto_Pago_TarjetaPrepagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor_Texto_Pago_TarjetaPrepago
            End Get
        End Property

        Public ReadOnly Property FormaPago_TarjetaPrepagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago_TarjetaPrepago
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_VendingRow
            Get
                Return CType(Me.Rows(index),Config_VendingRow)
            End Get
        End Property

        Public Overloads Sub AddConfig_VendingRow(ByVal row As Config_VendingRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_VendingRow(ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Num_Perfil As Decimal, ByVal Tipo_Precio As Decimal, ByVal PassWord As String, ByVal Nombre_Establecimiento As String, ByVal Ruta_Grafico As String, ByVal Color_Fondo_Boton_1 As Integer, ByVal Color_Letra_Boton_1 As Integer, ByVal Color_Fondo_Precio_1 As Integer, ByVal Color_Letra_Precio_1 As Integer, ByVal Color_Circulo_1 As Integer, ByVal Color_Circulo_Seleccionada_1 As Integer, ByVal Color_Fondo_Boton_2 As Integer, ByVal Color_Letra_Boton_2 As Integer, ByVal Color_Fondo_Precio_2 As Integer, ByVal Color_Letra_Precio_2 As Integer, ByVal Color_Circulo_2 As Integer, ByVal Color_Circulo_Seleccionada_2 As Integer, ByVal Empleado As Decimal, ByVal FormaPago_Tarjeta As Decimal, ByVal MostrarDesc_SelecIdioma As Boolean, ByVal Ruta_Bandera_Idioma As String, ByVal Descripcion_Idioma As String, ByVal CerrarDoc_ConTarjeta As Boolean, ByVal CerrarDoc_AlContado As Boolean, ByVal CerrarDoc_PagoEnBarra As Boolean, ByVal Color_Fondo_Boton_3 As Integer, ByVal Color_Letra_Boton_3 As Integer, ByVal Color_Fondo_Precio_3 As Integer, ByVal Color_Letra_Precio_3 As Integer, ByVal Color_Circulo_3 As Integer, ByVal Color_Circulo_Seleccionada_3 As Integer, ByVal TiempoParaCancelarComanda As Date, ByVal Color_Fondo_PantallaPrincipal As Integer, ByVal Color_Fondo_Comanda As Integer, ByVal Color_Letra_Comanda As Integer, ByVal Color_Letra_Articulos_SubTitulos As Integer, ByVal Color_Fondo_PantallaPacks As Integer, ByVal Color_Letra_Articulos_SubTitulos_Packs As Integer, ByVal Mostrar_Puntero As Boolean, ByVal Tipo_Vending As Decimal, ByVal Departamento_Unico As Boolean, ByVal Cod_Departamento_Unico As Decimal, ByVal TiempoTransicion As Decimal, ByVal Descripcion_Modo1 As String, ByVal Comentario_Comanda_Modo1 As String, ByVal Ruta_Grafico_Modo1 As String, ByVal Activar_Modo2 As Boolean, ByVal Descripcion_Modo2 As String, ByVal Comentario_Comanda_Modo2 As String, ByVal Ruta_Grafico_Modo2 As String, ByVal Num_Perfil_Modo2 As Decimal, ByVal Tipo_Precio_Modo2 As Decimal, ByVal Empleado_Modo2 As Decimal, ByVal Activar_Modo3 As Boolean, ByVal Descripcion_Modo3 As String, ByVal Comentario_Comanda_Modo3 As String, ByVal Ruta_Grafico_Modo3 As String, ByVal Num_Perfil_Modo3 As Decimal, ByVal Tipo_Precio_Modo3 As Decimal, ByVal Empleado_Modo3 As Decimal, ByVal Color_Nombre_Establecimiento As Integer, ByVal Color_Botones_PantallaPrincipal As Integer, ByVal Color_Botones_PantallaPrincipal_Pulsado As Integer, ByVal Color_Botones_PantallaPrincipal_Borde As Integer, ByVal Articulos_Con_Borde As Boolean, ByVal Departamentos_Con_Borde As Boolean, ByVal Color_Fondo_Boton_Siguiente_Dep As Integer, ByVal Color_Borde_Boton_Siguiente_Dep As Integer, ByVal Color_Botones_PantallaPacks As Integer, ByVal Color_Botones_PantallaPacks_Pulsado As Integer, ByVal Color_Botones_PantallaPacks_Borde As Integer, ByVal Color_TotalComanda_Fondo As Integer, ByVal Color_TotalComanda_Texto As Integer, ByVal Color_TotalComanda_Borde As Integer, ByVal Color_TotalPack_Fondo As Integer, ByVal Color_TotalPack_Texto As Integer, ByVal Color_TotalPack_Borde As Integer, ByVal Comanda_Con_Borde As Boolean, ByVal Color_Borde_Comanda As Integer, ByVal Ruta_Grafico_Siguiente_Plus As String, ByVal Ruta_Grafico_Anterior_Plus As String, ByVal Ruta_Grafico_Pago_Efectivo As String, ByVal Ruta_Grafico_Pago_Tarjeta As String, ByVal Ruta_Grafico_Pago_Barra As String, ByVal Color_Texto_Pago_Efectivo As Integer, ByVal Color_Texto_Pago_Tarjeta As Integer, ByVal Color_Texto_Pago_Barra As Integer, ByVal Ruta_Grafico_Siguiente_Dep As String, ByVal Ruta_Grafico_Anterior_Dep As String, ByVal Ruta_Grafico_Scroll_Comanda_Up As String, ByVal Ruta_Grafico_Scroll_Comanda_Down As String, ByVal Color_Boton_Scroll_Comanda As Integer, ByVal Color_Boton_Scroll_Comanda_Pulsado As Integer, ByVal Color_Boton_Scroll_Comanda_Borde As Integer, ByVal Ruta_Grafico_Scroll_Packs_Up As String, ByVal Ruta_Grafico_Scroll_Packs_Down As String, ByVal Color_Boton_Scroll_Packs_Pulsado As Integer, ByVal Color_Boton_Scroll_Packs As Integer, ByVal Color_Boton_Scroll_Packs_Borde As Integer, ByVal Color_FondoRow_Comanda As Integer, ByVal Color_FondoRowAlternate_Comanda As Integer, ByVal Color_FondoRowSelected_Comanda As Integer, ByVal Color_LetraRowSelected_Comanda As Integer, ByVal Color_Fondo_GridPacks As Integer, ByVal Color_Letra_GridPacks As Integer, ByVal Color_FondoRow_GridPacks As Integer, ByVal Color_FondoRowAlternate_GridPacks As Integer, ByVal Color_FondoRowSelected_GridPacks As Integer, ByVal Color_LetraRowSelected_GridPacks As Integer, ByVal GridPacks_Con_Borde As Boolean, ByVal Color_Borde_GridPacks As Integer, ByVal Color_FondoGroupRow_GridPacks As Integer, ByVal Color_LetraGroupRow_GridPacks As Integer, ByVal Color_Texto_Modo1 As Integer, ByVal Color_Texto_Modo2 As Integer, ByVal Color_Texto_Modo3 As Integer, ByVal EntradaDeCodigoNumerica_Modo1 As Boolean, ByVal EntradaDeCodigoNumerica_Modo2 As Boolean, ByVal EntradaDeCodigoNumerica_Modo3 As Boolean, ByVal Activar_RecargaTarjetas As Boolean, ByVal Descripcion_RecargaTarjetas As String, ByVal Ruta_Grafico_RecargaTarjetas As String, ByVal Color_Texto_RecargaTarjetas As Integer, ByVal AlContado_DisponibleParaRecargaTarjeta As Boolean, ByVal ConTarjeta_DisponibleParaRecargaTarjeta As Boolean, ByVal CerrarDoc_TarjetaPrepago As Boolean, ByVal Ruta_Grafico_Pago_TarjetaPrepago As String, ByVal Color_Texto_Pago_TarjetaPrepago As Integer, ByVal FormaPago_TarjetaPrepago As Decimal) As Config_VendingRow
            Dim rowConfig_VendingRow As Config_VendingRow = CType(Me.NewRow,Config_VendingRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Descripcion, Num_Perfil, Tipo_Precio, PassWord, Nombre_Establecimiento, Ruta_Grafico, Color_Fondo_Boton_1, Color_Letra_Boton_1, Color_Fondo_Precio_1, Color_Letra_Precio_1, Color_Circulo_1, Color_Circulo_Seleccionada_1, Color_Fondo_Boton_2, Color_Letra_Boton_2, Color_Fondo_Precio_2, Color_Letra_Precio_2, Color_Circulo_2, Color_Circulo_Seleccionada_2, Empleado, FormaPago_Tarjeta, MostrarDesc_SelecIdioma, Ruta_Bandera_Idioma, Descripcion_Idioma, CerrarDoc_ConTarjeta, CerrarDoc_AlContado, CerrarDoc_PagoEnBarra, Color_Fondo_Boton_3, Color_Letra_Boton_3, Color_Fondo_Precio_3, Color_Letra_Precio_3, Color_Circulo_3, Color_Circulo_Seleccionada_3, TiempoParaCancelarComanda, Color_Fondo_PantallaPrincipal, Color_Fondo_Comanda, Color_Letra_Comanda, Color_Letra_Articulos_SubTitulos, Color_Fondo_PantallaPacks, Color_Letra_Articulos_SubTitulos_Packs, Mostrar_Puntero, Tipo_Vending, Departamento_Unico, Cod_Departamento_Unico, TiempoTransicion, Descripcion_Modo1, Comentario_Comanda_Modo1, Ruta_Grafico_Modo1, Activar_Modo2, Descripcion_Modo2, Comentario_Comanda_Modo2, Ruta_Grafico_Modo2, Num_Perfil_Modo2, Tipo_Precio_Modo2, Empleado_Modo2, Activar_Modo3, Descripcion_Modo3, Comentario_Comanda_Modo3, Ruta_Grafico_Modo3, Num_Perfil_Modo3, Tipo_Precio_Modo3, Empleado_Modo3, Color_Nombre_Establecimiento, Color_Botones_PantallaPrincipal, Color_Botones_PantallaPrincipal_Pulsado, Color_Botones_PantallaPrincipal_Borde, Articulos_Con_Borde, Departamentos_Con_Borde, Color_Fondo_Boton_Siguiente_Dep, Color_Borde_Boton_Siguiente_Dep, Color_Botones_PantallaPacks, Color_Botones_PantallaPacks_Pulsado, Color_Botones_PantallaPacks_Borde, Color_TotalComanda_Fondo, Color_TotalComanda_Texto, Color_TotalComanda_Borde, Color_TotalPack_Fondo, Color_TotalPack_Texto, Color_TotalPack_Borde, Comanda_Con_Borde, Color_Borde_Comanda, Ruta_Grafico_Siguiente_Plus, Ruta_Grafico_Anterior_Plus, Ruta_Grafico_Pago_Efectivo, Ruta_Grafico_Pago_Tarjeta, Ruta_Grafico_Pago_Barra, Color_Texto_Pago_Efectivo, Color_Texto_Pago_Tarjeta, Color_Texto_Pago_Barra, Ruta_Grafico_Siguiente_Dep, Ruta_Grafico_Anterior_Dep, Ruta_Grafico_Scroll_Comanda_Up, Ruta_Grafico_Scroll_Comanda_Down, Color_Boton_Scroll_Comanda, Color_Boton_Scroll_Comanda_Pulsado, Color_Boton_Scroll_Comanda_Borde, Ruta_Grafico_Scroll_Packs_Up, Ruta_Grafico_Scroll_Packs_Down, Color_Boton_Scroll_Packs_Pulsado, Color_Boton_Scroll_Packs, Color_Boton_Scroll_Packs_Borde, Color_FondoRow_Comanda, Color_FondoRowAlternate_Comanda, Color_FondoRowSelected_Comanda, Color_LetraRowSelected_Comanda, Color_Fondo_GridPacks, Color_Letra_GridPacks, Color_FondoRow_GridPacks, Color_FondoRowAlternate_GridPacks, Color_FondoRowSelected_GridPacks, Color_LetraRowSelected_GridPacks, GridPacks_Con_Borde, Color_Borde_GridPacks, Color_FondoGroupRow_GridPacks, Color_LetraGroupRow_GridPacks, Color_Texto_Modo1, Color_Texto_Modo2, Color_Texto_Modo3, EntradaDeCodigoNumerica_Modo1, EntradaDeCodigoNumerica_Modo2, EntradaDeCodigoNumerica_Modo3, Activar_RecargaTarjetas, Descripcion_RecargaTarjetas, Ruta_Grafico_RecargaTarjetas, Color_Texto_RecargaTarjetas, AlContado_DisponibleParaRecargaTarjeta, ConTarjeta_DisponibleParaRecargaTarjeta, CerrarDoc_TarjetaPrepago, Ruta_Grafico_Pago_TarjetaPrepago, Color_Texto_Pago_TarjetaPrepago, FormaPago_TarjetaPrepago}
            rowConfig_VendingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_VendingRow)
            Return rowConfig_VendingRow
        End Function

        Public Function NewConfig_VendingRow() As Config_VendingRow
            Return CType(Me.NewRow,Config_VendingRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_VendingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_VendingRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_VendingRowChanged(Me, New Config_VendingRowChangeEvent(CType(e.Row,Config_VendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_VendingRowChanging(Me, New Config_VendingRowChangeEvent(CType(e.Row,Config_VendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_VendingRowDeleted(Me, New Config_VendingRowChangeEvent(CType(e.Row,Config_VendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_VendingRowDeleting(Me, New Config_VendingRowChangeEvent(CType(e.Row,Config_VendingRow), e.Action))
        End Sub

        Public Sub RemoveConfig_VendingRow(ByVal row As Config_VendingRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_VendingRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Vending As Config_VendingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Vending = CType(Me.Table,Config_VendingDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.TerminalColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.DescripcionColumn) = value
            End Set
        End Property

        Public Property Num_Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Num_PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Perfil' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Num_PerfilColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Tipo_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Tipo_PrecioColumn) = value
            End Set
        End Property

        Public Property PassWord() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.PassWordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassWord' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.PassWordColumn) = value
            End Set
        End Property

        Public Property Nombre_Establecimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Nombre_EstablecimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Establecimiento' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Nombre_EstablecimientoColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.EmpleadoColumn) = value
            End Set
        End Property

        Public Property FormaPago_Tarjeta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.FormaPago_TarjetaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago_Tarjeta' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.FormaPago_TarjetaColumn) = value
            End Set
        End Property

        Public Property MostrarDesc_SelecIdioma() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.MostrarDesc_SelecIdiomaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MostrarDesc_SelecIdioma' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.MostrarDesc_SelecIdiomaColumn) = value
            End Set
        End Property

        Public Property Ruta_Bandera_Idioma() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Bandera_IdiomaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Bandera_Idioma' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Bandera_IdiomaColumn) = value
            End Set
        End Property

        Public Property CerrarDoc_ConTarjeta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.CerrarDoc_ConTarjetaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CerrarDoc_ConTarjeta' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.CerrarDoc_ConTarjetaColumn) = value
            End Set
        End Property

        Public Property CerrarDoc_AlContado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.CerrarDoc_AlContadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CerrarDoc_AlContado' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.CerrarDoc_AlContadoColumn) = value
            End Set
        End Property

        Public Property CerrarDoc_PagoEnBarra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.CerrarDoc_PagoEnBarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CerrarDoc_PagoEnBarra' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.CerrarDoc_PagoEnBarraColumn) = value
            End Set
        End Property

        Public Property TiempoParaCancelarComanda() As Date
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.TiempoParaCancelarComandaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TiempoParaCancelarComanda' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.TiempoParaCancelarComandaColumn) = value
            End Set
        End Property

        Public Property Color_Fondo_PantallaPrincipal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Fondo_PantallaPrincipalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_PantallaPrincipal' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Fondo_PantallaPrincipalColumn) = value
            End Set
        End Property

        Public Property Color_Fondo_Comanda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Fondo_ComandaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_Comanda' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Fondo_ComandaColumn) = value
            End Set
        End Property

        Public Property Color_Letra_Comanda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Letra_ComandaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra_Comanda' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Letra_ComandaColumn) = value
            End Set
        End Property

        Public Property Color_Fondo_PantallaPacks() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Fondo_PantallaPacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Fondo_PantallaPacks' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Fondo_PantallaPacksColumn) = value
            End Set
        End Property

        Public Property Color_Letra_Articulos_SubTitulos_Packs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Letra_Articulos_SubTitulos_PacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Letra_Articulos_SubTitulos_Packs' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Letra_Articulos_SubTitulos_PacksColumn) = value
            End Set
        End Property

        Public Property Mostrar_Puntero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Mostrar_PunteroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mostrar_Puntero' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Mostrar_PunteroColumn) = value
            End Set
        End Property

        Public Property Tipo_Vending() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Tipo_VendingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Vending' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Tipo_VendingColumn) = value
            End Set
        End Property

        Public Property Departamento_Unico() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Departamento_UnicoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Unico' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Departamento_UnicoColumn) = value
            End Set
        End Property

        Public Property Cod_Departamento_Unico() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Cod_Departamento_UnicoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Departamento_Unico' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Cod_Departamento_UnicoColumn) = value
            End Set
        End Property

        Public Property TiempoTransicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.TiempoTransicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TiempoTransicion' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.TiempoTransicionColumn) = value
            End Set
        End Property

        Public Property Descripcion_Modo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Descripcion_Modo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Modo1' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Descripcion_Modo1Column) = value
            End Set
        End Property

        Public Property Comentario_Comanda_Modo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Comentario_Comanda_Modo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Comanda_Modo1' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Comentario_Comanda_Modo1Column) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Modo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Modo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Modo1' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Modo1Column) = value
            End Set
        End Property

        Public Property Activar_Modo2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Activar_Modo2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Modo2' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Activar_Modo2Column) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Modo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Modo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Modo2' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Modo2Column) = value
            End Set
        End Property

        Public Property Num_Perfil_Modo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Num_Perfil_Modo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Perfil_Modo2' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Num_Perfil_Modo2Column) = value
            End Set
        End Property

        Public Property Tipo_Precio_Modo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Tipo_Precio_Modo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Modo2' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Tipo_Precio_Modo2Column) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Modo3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Modo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Modo3' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Modo3Column) = value
            End Set
        End Property

        Public Property Tipo_Precio_Modo3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Tipo_Precio_Modo3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Modo3' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Tipo_Precio_Modo3Column) = value
            End Set
        End Property

        Public Property Color_Botones_PantallaPrincipal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Botones_PantallaPrincipalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Botones_PantallaPrincipal' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Botones_PantallaPrincipalColumn) = value
            End Set
        End Property

        Public Property Color_Botones_PantallaPrincipal_Pulsado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Botones_PantallaPrincipal_PulsadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Botones_PantallaPrincipal_Pulsado' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Botones_PantallaPrincipal_PulsadoColumn) = value
            End Set
        End Property

        Public Property Color_Botones_PantallaPrincipal_Borde() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Botones_PantallaPrincipal_BordeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Botones_PantallaPrincipal_Borde' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Botones_PantallaPrincipal_BordeColumn) = value
            End Set
        End Property

        Public Property Articulos_Con_Borde() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Articulos_Con_BordeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulos_Con_Borde' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Articulos_Con_BordeColumn) = value
            End Set
        End Property

        Public Property Departamentos_Con_Borde() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Departamentos_Con_BordeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamentos_Con_Borde' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Departamentos_Con_BordeColumn) = value
            End Set
        End Property

        Public Property Color_Botones_PantallaPacks() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Botones_PantallaPacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Botones_PantallaPacks' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Botones_PantallaPacksColumn) = value
            End Set
        End Property

        Public Property Color_Botones_PantallaPacks_Pulsado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Botones_PantallaPacks_PulsadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Botones_PantallaPacks_Pulsado' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Botones_PantallaPacks_PulsadoColumn) = value
            End Set
        End Property

        Public Property Color_Botones_PantallaPacks_Borde() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Botones_PantallaPacks_BordeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Botones_PantallaPacks_Borde' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Botones_PantallaPacks_BordeColumn) = value
            End Set
        End Property

        Public Property Color_TotalComanda_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_TotalComanda_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_TotalComanda_Fondo' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_TotalComanda_FondoColumn) = value
            End Set
        End Property

        Public Property Color_TotalComanda_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_TotalComanda_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_TotalComanda_Texto' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_TotalComanda_TextoColumn) = value
            End Set
        End Property

        Public Property Color_TotalComanda_Borde() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_TotalComanda_BordeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_TotalComanda_Borde' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_TotalComanda_BordeColumn) = value
            End Set
        End Property

        Public Property Color_TotalPack_Fondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_TotalPack_FondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_TotalPack_Fondo' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_TotalPack_FondoColumn) = value
            End Set
        End Property

        Public Property Color_TotalPack_Texto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_TotalPack_TextoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_TotalPack_Texto' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_TotalPack_TextoColumn) = value
            End Set
        End Property

        Public Property Color_TotalPack_Borde() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_TotalPack_BordeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_TotalPack_Borde' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_TotalPack_BordeColumn) = value
            End Set
        End Property

        Public Property Comanda_Con_Borde() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Comanda_Con_BordeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comanda_Con_Borde' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Comanda_Con_BordeColumn) = value
            End Set
        End Property

        Public Property Color_Borde_Comanda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Borde_ComandaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Borde_Comanda' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Borde_ComandaColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Siguiente_Plus() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Siguiente_PlusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Siguiente_Plus' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Siguiente_PlusColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Anterior_Plus() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Anterior_PlusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Anterior_Plus' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Anterior_PlusColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Pago_Efectivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Pago_EfectivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Pago_Efectivo' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Pago_EfectivoColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Pago_Tarjeta() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Pago_TarjetaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Pago_Tarjeta' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Pago_TarjetaColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Pago_Barra() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Pago_BarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Pago_Barra' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Pago_BarraColumn) = value
            End Set
        End Property

        Public Property Color_Texto_Pago_Efectivo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Texto_Pago_EfectivoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Texto_Pago_Efectivo' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Texto_Pago_EfectivoColumn) = value
            End Set
        End Property

        Public Property Color_Texto_Pago_Tarjeta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Texto_Pago_TarjetaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Texto_Pago_Tarjeta' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Texto_Pago_TarjetaColumn) = value
            End Set
        End Property

        Public Property Color_Texto_Pago_Barra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Texto_Pago_BarraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Texto_Pago_Barra' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Texto_Pago_BarraColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Siguiente_Dep() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Siguiente_DepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Siguiente_Dep' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Siguiente_DepColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Anterior_Dep() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Anterior_DepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Anterior_Dep' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Anterior_DepColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Scroll_Comanda_Up() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Scroll_Comanda_UpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Scroll_Comanda_Up' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Scroll_Comanda_UpColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Scroll_Comanda_Down() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Scroll_Comanda_DownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Scroll_Comanda_Down' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Scroll_Comanda_DownColumn) = value
            End Set
        End Property

        Public Property Color_Boton_Scroll_Comanda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Boton_Scroll_ComandaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Boton_Scroll_Comanda' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Boton_Scroll_ComandaColumn) = value
            End Set
        End Property

        Public Property Color_Boton_Scroll_Comanda_Pulsado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Boton_Scroll_Comanda_PulsadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Boton_Scroll_Comanda_Pulsado' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Boton_Scroll_Comanda_PulsadoColumn) = value
            End Set
        End Property

        Public Property Color_Boton_Scroll_Comanda_Borde() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Boton_Scroll_Comanda_BordeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Boton_Scroll_Comanda_Borde' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Boton_Scroll_Comanda_BordeColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Scroll_Packs_Up() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Scroll_Packs_UpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Scroll_Packs_Up' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Scroll_Packs_UpColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Scroll_Packs_Down() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Scroll_Packs_DownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Scroll_Packs_Down' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Scroll_Packs_DownColumn) = value
            End Set
        End Property

        Public Property Color_Boton_Scroll_Packs_Pulsado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Boton_Scroll_Packs_PulsadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Boton_Scroll_Packs_Pulsado' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Boton_Scroll_Packs_PulsadoColumn) = value
            End Set
        End Property

        Public Property Color_Boton_Scroll_Packs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Boton_Scroll_PacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Boton_Scroll_Packs' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Boton_Scroll_PacksColumn) = value
            End Set
        End Property

        Public Property Color_Boton_Scroll_Packs_Borde() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Boton_Scroll_Packs_BordeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Boton_Scroll_Packs_Borde' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Boton_Scroll_Packs_BordeColumn) = value
            End Set
        End Property

        Public Property Color_FondoRow_Comanda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_FondoRow_ComandaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_FondoRow_Comanda' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_FondoRow_ComandaColumn) = value
            End Set
        End Property

        Public Property Color_FondoRowAlternate_Comanda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_FondoRowAlternate_ComandaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_FondoRowAlternate_Comanda' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_FondoRowAlternate_ComandaColumn) = value
            End Set
        End Property

        Public Property Color_FondoRowSelected_Comanda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_FondoRowSelected_ComandaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_FondoRowSelected_Comanda' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_FondoRowSelected_ComandaColumn) = value
            End Set
        End Property

        Public Property Color_LetraRowSelected_Comanda() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_LetraRowSelected_ComandaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_LetraRowSelected_Comanda' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_LetraRowSelected_ComandaColumn) = value
            End Set
        End Property

        Public Property GridPacks_Con_Borde() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.GridPacks_Con_BordeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GridPacks_Con_Borde' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.GridPacks_Con_BordeColumn) = value
            End Set
        End Property

        Public Property Color_FondoGroupRow_GridPacks() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_FondoGroupRow_GridPacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_FondoGroupRow_GridPacks' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_FondoGroupRow_GridPacksColumn) = value
            End Set
        End Property

        Public Property Color_LetraGroupRow_GridPacks() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_LetraGroupRow_GridPacksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_LetraGroupRow_GridPacks' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_LetraGroupRow_GridPacksColumn) = value
            End Set
        End Property

        Public Property EntradaDeCodigoNumerica_Modo1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.EntradaDeCodigoNumerica_Modo1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntradaDeCodigoNumerica_Modo1' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.EntradaDeCodigoNumerica_Modo1Column) = value
            End Set
        End Property

        Public Property Activar_RecargaTarjetas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Activar_RecargaTarjetasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_RecargaTarjetas' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Activar_RecargaTarjetasColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_RecargaTarjetas() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_RecargaTarjetasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_RecargaTarjetas' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_RecargaTarjetasColumn) = value
            End Set
        End Property

        Public Property AlContado_DisponibleParaRecargaTarjeta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.AlContado_DisponibleParaRecargaTarjetaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlContado_DisponibleParaRecargaTarjeta' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.AlContado_DisponibleParaRecargaTarjetaColumn) = value
            End Set
        End Property

        Public Property ConTarjeta_DisponibleParaRecargaTarjeta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.ConTarjeta_DisponibleParaRecargaTarjetaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConTarjeta_DisponibleParaRecargaTarjeta' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.ConTarjeta_DisponibleParaRecargaTarjetaColumn) = value
            End Set
        End Property

        Public Property CerrarDoc_TarjetaPrepago() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.CerrarDoc_TarjetaPrepagoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CerrarDoc_TarjetaPrepago' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.CerrarDoc_TarjetaPrepagoColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico_Pago_TarjetaPrepago() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Ruta_Grafico_Pago_TarjetaPrepagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico_Pago_TarjetaPrepago' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Ruta_Grafico_Pago_TarjetaPrepagoColumn) = value
            End Set
        End Property

        Public Property Color_Texto_Pago_TarjetaPrepago() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.Color_Texto_Pago_TarjetaPrepagoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color_Texto_Pago_TarjetaPrepago' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.Color_Texto_Pago_TarjetaPrepagoColumn) = value
            End Set
        End Property

        Public Property FormaPago_TarjetaPrepago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending.FormaPago_TarjetaPrepagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago_TarjetaPrepago' in table 'Config_Vending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending.FormaPago_TarjetaPrepagoColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_VendingRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_VendingRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_VendingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_VendingRow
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

    Partial Public Class Config_Vending_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_Vending_LineasRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Vending_Lineas"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_Vending_LineasRow
            Get
                Return CType(Me.Rows(index),Config_Vending_LineasRow)
            End Get
        End Property

        Public Event Config_Vending_LineasRowChanging As Config_Vending_LineasRowChangeEventHandler

        Public Event Config_Vending_LineasRowChanged As Config_Vending_LineasRowChangeEventHandler

        Public Event Config_Vending_LineasRowDeleting As Config_Vending_LineasRowChangeEventHandler

        Public Event Config_Vending_LineasRowDeleted As Config_Vending_LineasRowChangeEventHandler

        Public Overloads Sub AddConfig_Vending_LineasRow(ByVal row As Config_Vending_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_Vending_LineasDataTable = CType(MyBase.Clone,Config_Vending_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_Vending_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
        End Sub

        Public Function NewConfig_Vending_LineasRow() As Config_Vending_LineasRow
            Return CType(Me.NewRow,Config_Vending_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_Vending_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_Vending_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_Vending_LineasRowChanged(Me, New Config_Vending_LineasRowChangeEvent(CType(e.Row,Config_Vending_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_Vending_LineasRowChanging(Me, New Config_Vending_LineasRowChangeEvent(CType(e.Row,Config_Vending_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_Vending_LineasRowDeleted(Me, New Config_Vending_LineasRowChangeEvent(CType(e.Row,Config_Vending_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_Vending_LineasRowDeleting(Me, New Config_Vending_LineasRowChangeEvent(CType(e.Row,Config_Vending_LineasRow), e.Action))
        End Sub

        Public Sub RemoveConfig_Vending_LineasRow(ByVal row As Config_Vending_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_Vending_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Vending_Lineas As Config_Vending_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Vending_Lineas = CType(Me.Table,Config_Vending_LineasDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending_Lineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_Vending_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending_Lineas.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Vending_Lineas.TerminalColumn)
        End Function
    End Class

    Public Class Config_Vending_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_Vending_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_Vending_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_Vending_LineasRow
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

    Partial Public Class Config_Vending_FondoPantallaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_Vending_FondoPantallaRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Vending_FondoPantalla"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_Vending_FondoPantallaRow
            Get
                Return CType(Me.Rows(index),Config_Vending_FondoPantallaRow)
            End Get
        End Property

        Public Event Config_Vending_FondoPantallaRowChanging As Config_Vending_FondoPantallaRowChangeEventHandler

        Public Event Config_Vending_FondoPantallaRowChanged As Config_Vending_FondoPantallaRowChangeEventHandler

        Public Event Config_Vending_FondoPantallaRowDeleting As Config_Vending_FondoPantallaRowChangeEventHandler

        Public Event Config_Vending_FondoPantallaRowDeleted As Config_Vending_FondoPantallaRowChangeEventHandler

        Public Overloads Sub AddConfig_Vending_FondoPantallaRow(ByVal row As Config_Vending_FondoPantallaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_Vending_FondoPantallaDataTable = CType(MyBase.Clone,Config_Vending_FondoPantallaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_Vending_FondoPantallaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
        End Sub

        Public Function NewConfig_Vending_FondoPantallaRow() As Config_Vending_FondoPantallaRow
            Return CType(Me.NewRow,Config_Vending_FondoPantallaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_Vending_FondoPantallaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_Vending_FondoPantallaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_Vending_FondoPantallaRowChanged(Me, New Config_Vending_FondoPantallaRowChangeEvent(CType(e.Row,Config_Vending_FondoPantallaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_Vending_FondoPantallaRowChanging(Me, New Config_Vending_FondoPantallaRowChangeEvent(CType(e.Row,Config_Vending_FondoPantallaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_Vending_FondoPantallaRowDeleted(Me, New Config_Vending_FondoPantallaRowChangeEvent(CType(e.Row,Config_Vending_FondoPantallaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_Vending_FondoPantallaRowDeleting(Me, New Config_Vending_FondoPantallaRowChangeEvent(CType(e.Row,Config_Vending_FondoPantallaRow), e.Action))
        End Sub

        Public Sub RemoveConfig_Vending_FondoPantallaRow(ByVal row As Config_Vending_FondoPantallaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_Vending_FondoPantallaRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Vending_FondoPantalla As Config_Vending_FondoPantallaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Vending_FondoPantalla = CType(Me.Table,Config_Vending_FondoPantallaDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Vending_FondoPantalla.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_Vending_FondoPantalla' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Vending_FondoPantalla.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Vending_FondoPantalla.TerminalColumn)
        End Function
    End Class

    Public Class Config_Vending_FondoPantallaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_Vending_FondoPantallaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_Vending_FondoPantallaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_Vending_FondoPantallaRow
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

    Partial Public Class ModosTrabajoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ModosTrabajoRow)

        Private columnCodModo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnComentario_Comanda As Global.System.Data.DataColumn

        Private columnTipo_Precio As Global.System.Data.DataColumn

        Private columnCodPerfil As Global.System.Data.DataColumn

        Private columnRuta_Grafico As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnEntradaDeCodigoNumerica As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ModosTrabajo"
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

        Public ReadOnly Property CodModoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodModo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Comentario_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Comanda
            End Get
        End Property

        Public ReadOnly Property Tipo_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio
            End Get
        End Property

        Public ReadOnly Property CodPerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPerfil
            End Get
        End Property

        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property EntradaDeCodigoNumericaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradaDeCodigoNumerica
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ModosTrabajoRow
            Get
                Return CType(Me.Rows(index),ModosTrabajoRow)
            End Get
        End Property

        Public Event ModosTrabajoRowChanging As ModosTrabajoRowChangeEventHandler

        Public Event ModosTrabajoRowChanged As ModosTrabajoRowChangeEventHandler

        Public Event ModosTrabajoRowDeleting As ModosTrabajoRowChangeEventHandler

        Public Event ModosTrabajoRowDeleted As ModosTrabajoRowChangeEventHandler

        Public Overloads Sub AddModosTrabajoRow(ByVal row As ModosTrabajoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddModosTrabajoRow(ByVal CodModo As Decimal, ByVal Descripcion As String, ByVal Comentario_Comanda As String, ByVal Tipo_Precio As Decimal, ByVal CodPerfil As Decimal, ByVal Ruta_Grafico As String, ByVal Empleado As Decimal, ByVal EntradaDeCodigoNumerica As Boolean) As ModosTrabajoRow
            Dim rowModosTrabajoRow As ModosTrabajoRow = CType(Me.NewRow,ModosTrabajoRow)
            Dim columnValuesArray() As Object = New Object() {CodModo, Descripcion, Comentario_Comanda, Tipo_Precio, CodPerfil, Ruta_Grafico, Empleado, EntradaDeCodigoNumerica}
            rowModosTrabajoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowModosTrabajoRow)
            Return rowModosTrabajoRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ModosTrabajoDataTable = CType(MyBase.Clone,ModosTrabajoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ModosTrabajoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodModo = MyBase.Columns("CodModo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnComentario_Comanda = MyBase.Columns("Comentario_Comanda")
            Me.columnTipo_Precio = MyBase.Columns("Tipo_Precio")
            Me.columnCodPerfil = MyBase.Columns("CodPerfil")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnEntradaDeCodigoNumerica = MyBase.Columns("EntradaDeCodigoNumerica")
        End Sub

        Private Sub InitClass()
            Me.columnCodModo = New Global.System.Data.DataColumn("CodModo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodModo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnComentario_Comanda = New Global.System.Data.DataColumn("Comentario_Comanda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Comanda)
            Me.columnTipo_Precio = New Global.System.Data.DataColumn("Tipo_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio)
            Me.columnCodPerfil = New Global.System.Data.DataColumn("CodPerfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPerfil)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnEntradaDeCodigoNumerica = New Global.System.Data.DataColumn("EntradaDeCodigoNumerica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradaDeCodigoNumerica)
        End Sub

        Public Function NewModosTrabajoRow() As ModosTrabajoRow
            Return CType(Me.NewRow,ModosTrabajoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ModosTrabajoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ModosTrabajoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ModosTrabajoRowChanged(Me, New ModosTrabajoRowChangeEvent(CType(e.Row,ModosTrabajoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ModosTrabajoRowChanging(Me, New ModosTrabajoRowChangeEvent(CType(e.Row,ModosTrabajoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ModosTrabajoRowDeleted(Me, New ModosTrabajoRowChangeEvent(CType(e.Row,ModosTrabajoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ModosTrabajoRowDeleting(Me, New ModosTrabajoRowChangeEvent(CType(e.Row,ModosTrabajoRow), e.Action))
        End Sub

        Public Sub RemoveModosTrabajoRow(ByVal row As ModosTrabajoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ModosTrabajoRow
        Inherits Global.System.Data.DataRow

        Private tableModosTrabajo As ModosTrabajoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableModosTrabajo = CType(Me.Table,ModosTrabajoDataTable)
        End Sub

        Public Property CodModo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModosTrabajo.CodModoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodModo' in table 'ModosTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModosTrabajo.CodModoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableModosTrabajo.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ModosTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModosTrabajo.DescripcionColumn) = value
            End Set
        End Property

        Public Property Comentario_Comanda() As String
            Get
                Try 
                    Return CType(Me(Me.tableModosTrabajo.Comentario_ComandaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Comanda' in table 'ModosTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModosTrabajo.Comentario_ComandaColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModosTrabajo.Tipo_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'ModosTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModosTrabajo.Tipo_PrecioColumn) = value
            End Set
        End Property

        Public Property CodPerfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModosTrabajo.CodPerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPerfil' in table 'ModosTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModosTrabajo.CodPerfilColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableModosTrabajo.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'ModosTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModosTrabajo.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModosTrabajo.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'ModosTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModosTrabajo.EmpleadoColumn) = value
            End Set
        End Property

        Public Property EntradaDeCodigoNumerica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableModosTrabajo.EntradaDeCodigoNumericaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntradaDeCodigoNumerica' in table 'ModosTrabajo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModosTrabajo.EntradaDeCodigoNumericaColumn) = value
            End Set
        End Property
    End Class

    Public Class ModosTrabajoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ModosTrabajoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ModosTrabajoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ModosTrabajoRow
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

Namespace DsConfig_VendingTableAdapters

    Partial Public Class Config_VendingTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Terminal, Descripcion, Num_Perfil, Tipo_Precio, PassWord, Nombre_Establecimiento, Ruta_Grafico, Color_Fondo_Boton_1, Color_Letra_Boton_1, Color_Fondo_Precio_1, Color_Letra_Precio_1, Color_Circulo_1, Color_Circulo_Seleccionada_1, Color_Fondo_Boton_2, Color_Letra_Boton_2, Color_Fondo_Precio_2, Color_Letra_Precio_2, Color_Circulo_2, Color_Circulo_Seleccionada_2, Empleado, FormaPago_Tarjeta, MostrarDesc_SelecIdioma, Ruta_Bandera_Idioma, Descripcion_Idioma, CerrarDoc_ConTarjeta, CerrarDoc_AlContado, CerrarDoc_PagoEnBarra, Color_Fondo_Boton_3, Color_Letra_Boton_3, Color_Fondo_Precio_3, Color_Letra_Precio_3, Color_Circulo_3, Color_Circulo_Seleccionada_3, TiempoParaCancelarComanda, Color_Fondo_PantallaPrincipal, Color_Fondo_Comanda, Color_Letra_Comanda, Color_Letra_Articulos_SubTitulos, Color_Fondo_PantallaPacks, Color_Letra_Articulos_SubTitulos_Packs, Mostrar_Puntero, Tipo_Vending, Departamento_Unico, Cod_Departamento_Unico, TiempoTransicion, Descripcion_Modo1, Comentario_Comanda_Modo1, Ruta_Grafico_Modo1, Activar_Modo2, Descripcion_Modo2, Comentario_Comanda_Modo2, Ruta_Grafico_Modo2, Num_Perfil_Modo2, Tipo_Precio_Modo2, Empleado_Modo2, Activar_Modo3, Descripcion_Modo3, Comentario_Comanda_Modo3, Ruta_Grafico_Modo3, Num_Perfil_Modo3, Tipo_Precio_Modo3, Empleado_Modo3, Color_Nombre_Establecimiento, Color_Botones_PantallaPrincipal, Color_Botones_PantallaPrincipal_Pulsado, Color_Botones_PantallaPrincipal_Borde, Articulos_Con_Borde, Departamentos_Con_Borde, Color_Fondo_Boton_Siguiente_Dep, Color_Borde_Boton_Siguiente_Dep, Color_Botones_PantallaPacks, Color_Botones_PantallaPacks_Pulsado, Color_Botones_PantallaPacks_Borde, Color_TotalComanda_Fondo, Color_TotalComanda_Texto, Color_TotalComanda_Borde, Color_TotalPack_Fondo, Color_TotalPack_Texto, Color_TotalPack_Borde, Comanda_Con_Borde, Color_Borde_Comanda, Ruta_Grafico_Siguiente_Plus, Ruta_Grafico_Anterior_Plus, Ruta_Grafico_Pago_Efectivo, Ruta_Grafico_Pago_Tarjeta, Ruta_Grafico_Pago_Barra, Color_Texto_Pago_Efectivo, Color_Texto_Pago_Tarjeta, Color_Texto_Pago_Barra, Ruta_Grafico_Siguiente_Dep, Ruta_Grafico_Anterior_Dep, Ruta_Grafico_Scroll_Comanda_Up, Ruta_Grafico_Scroll_Comanda_Down, Color_Boton_Scroll_Comanda, Color_Boton_Scroll_Comanda_Pulsado, Color_Boton_Scroll_Comanda_Borde, Ruta_Grafico_Scroll_Packs_Up, Ruta_Grafico_Scroll_Packs_Down, Color_Boton_Scroll_Packs_Pulsado, Color_Boton_Scroll_Packs, Color_Boton_Scroll_Packs_Borde, Color_FondoRow_Comanda, Color_FondoRowAlternate_Comanda, Color_FondoRowSelected_Comanda, Color_LetraRowSelected_Comanda, Color_Fondo_GridPacks, Color_Letra_GridPacks, Color_FondoRow_GridPacks, Color_FondoRowAlternate_GridPacks, Color_FondoRowSelected_GridPacks, Color_LetraRowSelected_GridPacks, GridPacks_Con_Borde, Color_Borde_GridPacks, Color_FondoGroupRow_GridPacks, Color_LetraGroupRow_GridPacks, Color_Texto_Modo1, Color_Texto_Modo2, Color_Texto_Modo3, EntradaDeCodigoNumerica_Modo1, EntradaDeCodigoNumerica_Modo2, EntradaDeCodigoNumerica_Modo3, Activar_RecargaTarjetas, Descripcion_RecargaTarjetas, Ruta_Grafico_RecargaTarjetas, Color_Texto_RecargaTarjetas, AlContado_DisponibleParaRecargaTarjeta, ConTarjeta_DisponibleParaRecargaTarjeta, CerrarDoc_TarjetaPrepago, Ruta_Grafico_Pago_TarjetaPrepago, Color_Texto_Pago_TarjetaPrepago, FormaPago_TarjetaPrepago FROM dbo.Config_Vending"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Config_Vending"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Num_Perfil", "Num_Perfil")
            tableMapping.ColumnMappings.Add("Tipo_Precio", "Tipo_Precio")
            tableMapping.ColumnMappings.Add("PassWord", "PassWord")
            tableMapping.ColumnMappings.Add("Nombre_Establecimiento", "Nombre_Establecimiento")
            tableMapping.ColumnMappings.Add("Ruta_Grafico", "Ruta_Grafico")
            tableMapping.ColumnMappings.Add("Color_Fondo_Boton_1", "Color_Fondo_Boton_1")
            tableMapping.ColumnMappings.Add("Color_Letra_Boton_1", "Color_Letra_Boton_1")
            tableMapping.ColumnMappings.Add("Color_Fondo_Precio_1", "Color_Fondo_Precio_1")
            tableMapping.ColumnMappings.Add("Color_Letra_Precio_1", "Color_Letra_Precio_1")
            tableMapping.ColumnMappings.Add("Color_Circulo_1", "Color_Circulo_1")
            tableMapping.ColumnMappings.Add("Color_Circulo_Seleccionada_1", "Color_Circulo_Seleccionada_1")
            tableMapping.ColumnMappings.Add("Color_Fondo_Boton_2", "Color_Fondo_Boton_2")
            tableMapping.ColumnMappings.Add("Color_Letra_Boton_2", "Color_Letra_Boton_2")
            tableMapping.ColumnMappings.Add("Color_Fondo_Precio_2", "Color_Fondo_Precio_2")
            tableMapping.ColumnMappings.Add("Color_Letra_Precio_2", "Color_Letra_Precio_2")
            tableMapping.ColumnMappings.Add("Color_Circulo_2", "Color_Circulo_2")
            tableMapping.ColumnMappings.Add("Color_Circulo_Seleccionada_2", "Color_Circulo_Seleccionada_2")
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("FormaPago_Tarjeta", "FormaPago_Tarjeta")
            tableMapping.ColumnMappings.Add("MostrarDesc_SelecIdioma", "MostrarDesc_SelecIdioma")
            tableMapping.ColumnMappings.Add("Ruta_Bandera_Idioma", "Ruta_Bandera_Idioma")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma", "Descripcion_Idioma")
            tableMapping.ColumnMappings.Add("CerrarDoc_ConTarjeta", "CerrarDoc_ConTarjeta")
            tableMapping.ColumnMappings.Add("CerrarDoc_AlContado", "CerrarDoc_AlContado")
            tableMapping.ColumnMappings.Add("CerrarDoc_PagoEnBarra", "CerrarDoc_PagoEnBarra")
            tableMapping.ColumnMappings.Add("Color_Fondo_Boton_3", "Color_Fondo_Boton_3")
            tableMapping.ColumnMappings.Add("Color_Letra_Boton_3", "Color_Letra_Boton_3")
            tableMapping.ColumnMappings.Add("Color_Fondo_Precio_3", "Color_Fondo_Precio_3")
            tableMapping.ColumnMappings.Add("Color_Letra_Precio_3", "Color_Letra_Precio_3")
            tableMapping.ColumnMappings.Add("Color_Circulo_3", "Color_Circulo_3")
            tableMapping.ColumnMappings.Add("Color_Circulo_Seleccionada_3", "Color_Circulo_Seleccionada_3")
            tableMapping.ColumnMappings.Add("TiempoParaCancelarComanda", "TiempoParaCancelarComanda")
            tableMapping.ColumnMappings.Add("Color_Fondo_PantallaPrincipal", "Color_Fondo_PantallaPrincipal")
            tableMapping.ColumnMappings.Add("Color_Fondo_Comanda", "Color_Fondo_Comanda")
            tableMapping.ColumnMappings.Add("Color_Letra_Comanda", "Color_Letra_Comanda")
            tableMapping.ColumnMappings.Add("Color_Letra_Articulos_SubTitulos", "Color_Letra_Articulos_SubTitulos")
            tableMapping.ColumnMappings.Add("Color_Fondo_PantallaPacks", "Color_Fondo_PantallaPacks")
            tableMapping.ColumnMappings.Add("Color_Letra_Articulos_SubTitulos_Packs", "Color_Letra_Articulos_SubTitulos_Packs")
            tableMapping.ColumnMappings.Add("Mostrar_Puntero", "Mostrar_Puntero")
            tableMapping.ColumnMappings.Add("Tipo_Vending", "Tipo_Vending")
            tableMapping.ColumnMappings.Add("Departamento_Unico", "Departamento_Unico")
            tableMapping.ColumnMappings.Add("Cod_Departamento_Unico", "Cod_Departamento_Unico")
            tableMapping.ColumnMappings.Add("TiempoTransicion", "TiempoTransicion")
            tableMapping.ColumnMappings.Add("Descripcion_Modo1", "Descripcion_Modo1")
            tableMapping.ColumnMappings.Add("Comentario_Comanda_Modo1", "Comentario_Comanda_Modo1")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Modo1", "Ruta_Grafico_Modo1")
            tableMapping.ColumnMappings.Add("Activar_Modo2", "Activar_Modo2")
            tableMapping.ColumnMappings.Add("Descripcion_Modo2", "Descripcion_Modo2")
            tableMapping.ColumnMappings.Add("Comentario_Comanda_Modo2", "Comentario_Comanda_Modo2")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Modo2", "Ruta_Grafico_Modo2")
            tableMapping.ColumnMappings.Add("Num_Perfil_Modo2", "Num_Perfil_Modo2")
            tableMapping.ColumnMappings.Add("Tipo_Precio_Modo2", "Tipo_Precio_Modo2")
            tableMapping.ColumnMappings.Add("Empleado_Modo2", "Empleado_Modo2")
            tableMapping.ColumnMappings.Add("Activar_Modo3", "Activar_Modo3")
            tableMapping.ColumnMappings.Add("Descripcion_Modo3", "Descripcion_Modo3")
            tableMapping.ColumnMappings.Add("Comentario_Comanda_Modo3", "Comentario_Comanda_Modo3")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Modo3", "Ruta_Grafico_Modo3")
            tableMapping.ColumnMappings.Add("Num_Perfil_Modo3", "Num_Perfil_Modo3")
            tableMapping.ColumnMappings.Add("Tipo_Precio_Modo3", "Tipo_Precio_Modo3")
            tableMapping.ColumnMappings.Add("Empleado_Modo3", "Empleado_Modo3")
            tableMapping.ColumnMappings.Add("Color_Nombre_Establecimiento", "Color_Nombre_Establecimiento")
            tableMapping.ColumnMappings.Add("Color_Botones_PantallaPrincipal", "Color_Botones_PantallaPrincipal")
            tableMapping.ColumnMappings.Add("Color_Botones_PantallaPrincipal_Pulsado", "Color_Botones_PantallaPrincipal_Pulsado")
            tableMapping.ColumnMappings.Add("Color_Botones_PantallaPrincipal_Borde", "Color_Botones_PantallaPrincipal_Borde")
            tableMapping.ColumnMappings.Add("Articulos_Con_Borde", "Articulos_Con_Borde")
            tableMapping.ColumnMappings.Add("Departamentos_Con_Borde", "Departamentos_Con_Borde")
            tableMapping.ColumnMappings.Add("Color_Fondo_Boton_Siguiente_Dep", "Color_Fondo_Boton_Siguiente_Dep")
            tableMapping.ColumnMappings.Add("Color_Borde_Boton_Siguiente_Dep", "Color_Borde_Boton_Siguiente_Dep")
            tableMapping.ColumnMappings.Add("Color_Botones_PantallaPacks", "Color_Botones_PantallaPacks")
            tableMapping.ColumnMappings.Add("Color_Botones_PantallaPacks_Pulsado", "Color_Botones_PantallaPacks_Pulsado")
            tableMapping.ColumnMappings.Add("Color_Botones_PantallaPacks_Borde", "Color_Botones_PantallaPacks_Borde")
            tableMapping.ColumnMappings.Add("Color_TotalComanda_Fondo", "Color_TotalComanda_Fondo")
            tableMapping.ColumnMappings.Add("Color_TotalComanda_Texto", "Color_TotalComanda_Texto")
            tableMapping.ColumnMappings.Add("Color_TotalComanda_Borde", "Color_TotalComanda_Borde")
            tableMapping.ColumnMappings.Add("Color_TotalPack_Fondo", "Color_TotalPack_Fondo")
            tableMapping.ColumnMappings.Add("Color_TotalPack_Texto", "Color_TotalPack_Texto")
            tableMapping.ColumnMappings.Add("Color_TotalPack_Borde", "Color_TotalPack_Borde")
            tableMapping.ColumnMappings.Add("Comanda_Con_Borde", "Comanda_Con_Borde")
            tableMapping.ColumnMappings.Add("Color_Borde_Comanda", "Color_Borde_Comanda")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Siguiente_Plus", "Ruta_Grafico_Siguiente_Plus")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Anterior_Plus", "Ruta_Grafico_Anterior_Plus")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Pago_Efectivo", "Ruta_Grafico_Pago_Efectivo")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Pago_Tarjeta", "Ruta_Grafico_Pago_Tarjeta")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Pago_Barra", "Ruta_Grafico_Pago_Barra")
            tableMapping.ColumnMappings.Add("Color_Texto_Pago_Efectivo", "Color_Texto_Pago_Efectivo")
            tableMapping.ColumnMappings.Add("Color_Texto_Pago_Tarjeta", "Color_Texto_Pago_Tarjeta")
            tableMapping.ColumnMappings.Add("Color_Texto_Pago_Barra", "Color_Texto_Pago_Barra")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Siguiente_Dep", "Ruta_Grafico_Siguiente_Dep")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Anterior_Dep", "Ruta_Grafico_Anterior_Dep")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Scroll_Comanda_Up", "Ruta_Grafico_Scroll_Comanda_Up")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Scroll_Comanda_Down", "Ruta_Grafico_Scroll_Comanda_Down")
            tableMapping.ColumnMappings.Add("Color_Boton_Scroll_Comanda", "Color_Boton_Scroll_Comanda")
            tableMapping.ColumnMappings.Add("Color_Boton_Scroll_Comanda_Pulsado", "Color_Boton_Scroll_Comanda_Pulsado")
            tableMapping.ColumnMappings.Add("Color_Boton_Scroll_Comanda_Borde", "Color_Boton_Scroll_Comanda_Borde")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Scroll_Packs_Up", "Ruta_Grafico_Scroll_Packs_Up")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Scroll_Packs_Down", "Ruta_Grafico_Scroll_Packs_Down")
            tableMapping.ColumnMappings.Add("Color_Boton_Scroll_Packs_Pulsado", "Color_Boton_Scroll_Packs_Pulsado")
            tableMapping.ColumnMappings.Add("Color_Boton_Scroll_Packs", "Color_Boton_Scroll_Packs")
            tableMapping.ColumnMappings.Add("Color_Boton_Scroll_Packs_Borde", "Color_Boton_Scroll_Packs_Borde")
            tableMapping.ColumnMappings.Add("Color_FondoRow_Comanda", "Color_FondoRow_Comanda")
            tableMapping.ColumnMappings.Add("Color_FondoRowAlternate_Comanda", "Color_FondoRowAlternate_Comanda")
            tableMapping.ColumnMappings.Add("Color_FondoRowSelected_Comanda", "Color_FondoRowSelected_Comanda")
            tableMapping.ColumnMappings.Add("Color_LetraRowSelected_Comanda", "Color_LetraRowSelected_Comanda")
            tableMapping.ColumnMappings.Add("Color_Fondo_GridPacks", "Color_Fondo_GridPacks")
            tableMapping.ColumnMappings.Add("Color_Letra_GridPacks", "Color_Letra_GridPacks")
            tableMapping.ColumnMappings.Add("Color_FondoRow_GridPacks", "Color_FondoRow_GridPacks")
            tableMapping.ColumnMappings.Add("Color_FondoRowAlternate_GridPacks", "Color_FondoRowAlternate_GridPacks")
            tableMapping.ColumnMappings.Add("Color_FondoRowSelected_GridPacks", "Color_FondoRowSelected_GridPacks")
            tableMapping.ColumnMappings.Add("Color_LetraRowSelected_GridPacks", "Color_LetraRowSelected_GridPacks")
            tableMapping.ColumnMappings.Add("GridPacks_Con_Borde", "GridPacks_Con_Borde")
            tableMapping.ColumnMappings.Add("Color_Borde_GridPacks", "Color_Borde_GridPacks")
            tableMapping.ColumnMappings.Add("Color_FondoGroupRow_GridPacks", "Color_FondoGroupRow_GridPacks")
            tableMapping.ColumnMappings.Add("Color_LetraGroupRow_GridPacks", "Color_LetraGroupRow_GridPacks")
            tableMapping.ColumnMappings.Add("Color_Texto_Modo1", "Color_Texto_Modo1")
            tableMapping.ColumnMappings.Add("Color_Texto_Modo2", "Color_Texto_Modo2")
            tableMapping.ColumnMappings.Add("Color_Texto_Modo3", "Color_Texto_Modo3")
            tableMapping.ColumnMappings.Add("EntradaDeCodigoNumerica_Modo1", "EntradaDeCodigoNumerica_Modo1")
            tableMapping.ColumnMappings.Add("EntradaDeCodigoNumerica_Modo2", "EntradaDeCodigoNumerica_Modo2")
            tableMapping.ColumnMappings.Add("EntradaDeCodigoNumerica_Modo3", "EntradaDeCodigoNumerica_Modo3")
            tableMapping.ColumnMappings.Add("Activar_RecargaTarjetas", "Activar_RecargaTarjetas")
            tableMapping.ColumnMappings.Add("Descripcion_RecargaTarjetas", "Descripcion_RecargaTarjetas")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_RecargaTarjetas", "Ruta_Grafico_RecargaTarjetas")
            tableMapping.ColumnMappings.Add("Color_Texto_RecargaTarjetas", "Color_Texto_RecargaTarjetas")
            tableMapping.ColumnMappings.Add("AlContado_DisponibleParaRecargaTarjeta", "AlContado_DisponibleParaRecargaTarjeta")
            tableMapping.ColumnMappings.Add("ConTarjeta_DisponibleParaRecargaTarjeta", "ConTarjeta_DisponibleParaRecargaTarjeta")
            tableMapping.ColumnMappings.Add("CerrarDoc_TarjetaPrepago", "CerrarDoc_TarjetaPrepago")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Pago_TarjetaPrepago", "Ruta_Grafico_Pago_TarjetaPrepago")
            tableMapping.ColumnMappings.Add("Color_Texto_Pago_TarjetaPrepago", "Color_Texto_Pago_TarjetaPrepago")
            tableMapping.ColumnMappings.Add("FormaPago_TarjetaPrepago", "FormaPago_TarjetaPrepago")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Config_Vending] WHERE (([Terminal] = @Original_Terminal) AND ([Descripcion] = @Original_Descripcion) AND ([Num_Perfil] = @Original_Num_Perfil) AND ([Tipo_Precio] = @Original_Tipo_Precio) AND ([PassWord] = @Original_PassWord) AND ([Nombre_Establecimiento] = @Original_Nombre_Establecimiento) AND ([Ruta_Grafico] = @Original_Ruta_Grafico) AND ([Color_Fondo_Boton_1] = @Original_Color_Fondo_Boton_1) AND ([Color_Letra_Boton_1] = @Original_Color_Letra_Boton_1) AND ([Color_Fondo_Precio_1] = @Original_Color_Fondo_Precio_1) AND ([Color_Letra_Precio_1] = @Original_Color_Letra_Precio_1) AND ([Color_Circulo_1] = @Original_Color_Circulo_1) AND ([Color_Circulo_Seleccionada_1] = @Original_Color_Circulo_Seleccionada_1) AND ([Color_Fondo_Boton_2] = @Original_Color_Fondo_Boton_2) AND ([Color_Letra_Boton_2] = @Original_Color_Letra_Boton_2) AND ([Color_Fondo_Precio_2] = @Original_Color_Fondo_Precio_2) AND ([Color_Letra_Precio_2] = @Original_Color_Letra_Precio_2) AND ([Color_Circulo_2] = @Original_Color_Circulo_2) AND ([Color_Circulo_Seleccionada_2] = @Original_Color_Circulo_Seleccionada_2) AND ([Empleado] = @Original_Empleado) AND ([FormaPago_Tarjeta] = @Original_FormaPago_Tarjeta) AND ([MostrarDesc_SelecIdioma] = @Original_MostrarDesc_SelecIdioma) AND ([Ruta_Bandera_Idioma] = @Original_Ruta_Bandera_Idioma) AND ([Descripcion_Idioma] = @Original_Descripcion_Idioma) AND ([CerrarDoc_ConTarjeta] = @Original_CerrarDoc_ConTarjeta) AND ([CerrarDoc_AlContado] = @Original_CerrarDoc_AlContado) AND ([CerrarDoc_PagoEnBarra] = @Original_CerrarDoc_PagoEnBarra) AND ([Color_Fondo_Boton_3] = @Original_Color_Fondo_Boton_3) AND ([Color_Letra_Boton_3] = @Original_Color_Letra_Boton_3) AND ([Color_Fondo_Precio_3] = @Original_Color_Fondo_Precio_3) AND ([Color_Letra_Precio_3] = @Original_Color_Letra_Precio_3) AND ([Color_Circulo_3] = @Original_Color_Circulo_3) AND ([Color_Circulo_Seleccionada_3] = @Original_Color_Circulo_Seleccionada_3) AND ([TiempoParaCancelarComanda] = @Original_TiempoParaCancelarComanda) AND ([Color_Fondo_PantallaPrincipal] = @Original_Color_Fondo_PantallaPrincipal) AND ([Color_Fondo_Comanda] = @Original_Color_Fondo_Comanda) AND ([Color_Letra_Comanda] = @Original_Color_Letra_Comanda) AND ([Color_Letra_Articulos_SubTitulos] = @Original_Color_Letra_Articulos_SubTitulos) AND ([Color_Fondo_PantallaPacks] = @Original_Color_Fondo_PantallaPacks) AND ([Color_Letra_Articulos_SubTitulos_Packs] = @Original_Color_Letra_Articulos_SubTitulos_Packs) AND ([Mostrar_Puntero] = @Original_Mostrar_Puntero) AND ([Tipo_Vending] = @Original_Tipo_Vending) AND ([Departamento_Unico] = @Original_Departamento_Unico) AND ([Cod_Departamento_Unico] = @Original_Cod_Departamento_Unico) AND ([TiempoTransicion] = @Original_TiempoTransicion) AND ([Descripcion_Modo1] = @Original_Descripcion_Modo1) AND ([Comentario_Comanda_Modo1] = @Original_Comentario_Comanda_Modo1) AND ([Ruta_Grafico_Modo1] = @Original_Ruta_Grafico_Modo1) AND ([Activar_Modo2] = @Original_Activar_Modo2) AND ([Descripcion_Modo2] = @Original_Descripcion_Modo2) AND ([Comentario_Comanda_Modo2] = @Original_Comentario_Comanda_Modo2) AND ([Ruta_Grafico_Modo2] = @Original_Ruta_Grafico_Modo2) AND ([Num_Perfil_Modo2] = @Original_Num_Perfil_Modo2) AND ([Tipo_Precio_Modo2] = @Original_Tipo_Precio_Modo2) AND ([Empleado_Modo2] = @Original_Empleado_Modo2) AND ([Activar_Modo3] = @Original_Activar_Modo3) AND ([Descripcion_Modo3] = @Original_Descripcion_Modo3) AND ([Comentario_Comanda_Modo3] = @Original_Comentario_Comanda_Modo3) AND ([Ruta_Grafico_Modo3] = @Original_Ruta_Grafico_Modo3) AND ([Num_Perfil_Modo3] = @Original_Num_Perfil_Modo3) AND ([Tipo_Precio_Modo3] = @Original_Tipo_Precio_Modo3) AND ([Empleado_Modo3] = @Original_Empleado_Modo3) AND ([Color_Nombre_Establecimiento] = @Original_Color_Nombre_Establecimiento) AND ([Color_Botones_PantallaPrincipal] = @Original_Color_Botones_PantallaPrincipal) AND ([Color_Botones_PantallaPrincipal_Pulsado] = @Original_Color_Botones_PantallaPrincipal_Pulsado) AND ([Color_Botones_PantallaPrincipal_Borde] = @Original_Color_Botones_PantallaPrincipal_Borde) AND ([Articulos_Con_Borde] = @Original_Articulos_Con_Borde) AND ([Departamentos_Con_Borde] = @Original_Departamentos_Con_Borde) AND ([Color_Fondo_Boton_Siguiente_Dep] = @Original_Color_Fondo_Boton_Siguiente_Dep) AND ([Color_Borde_Boton_Siguiente_Dep] = @Original_Color_Borde_Boton_Siguiente_Dep) AND ([Color_Botones_PantallaPacks] = @Original_Color_Botones_PantallaPacks) AND ([Color_Botones_PantallaPacks_Pulsado] = @Original_Color_Botones_PantallaPacks_Pulsado) AND ([Color_Botones_PantallaPacks_Borde] = @Original_Color_Botones_PantallaPacks_Borde) AND ([Color_TotalComanda_Fondo] = @Original_Color_TotalComanda_Fondo) AND ([Color_TotalComanda_Texto] = @Original_Color_TotalComanda_Texto) AND ([Color_TotalComanda_Borde] = @Original_Color_TotalComanda_Borde) AND ([Color_TotalPack_Fondo] = @Original_Color_TotalPack_Fondo) AND ([Color_TotalPack_Texto] = @Original_Color_TotalPack_Texto) AND ([Color_TotalPack_Borde] = @Original_Color_TotalPack_Borde) AND ([Comanda_Con_Borde] = @Original_Comanda_Con_Borde) AND ([Color_Borde_Comanda] = @Original_Color_Borde_Comanda) AND ([Ruta_Grafico_Siguiente_Plus] = @Original_Ruta_Grafico_Siguiente_Plus) AND ([Ruta_Grafico_Anterior_Plus] = @Original_Ruta_Grafico_Anterior_Plus) AND ([Ruta_Grafico_Pago_Efectivo] = @Original_Ruta_Grafico_Pago_Efectivo) AND ([Ruta_Grafico_Pago_Tarjeta] = @Original_Ruta_Grafico_Pago_Tarjeta) AND ([Ruta_Grafico_Pago_Barra] = @Original_Ruta_Grafico_Pago_Barra) AND ([Color_Texto_Pago_Efectivo] = @Original_Color_Texto_Pago_Efectivo) AND ([Color_Texto_Pago_Tarjeta] = @Original_Color_Texto_Pago_Tarjeta) AND ([Color_Texto_Pago_Barra] = @Original_Color_Texto_Pago_Barra) AND ([Ruta_Grafico_Siguiente_Dep] = @Original_Ruta_Grafico_Siguiente_Dep) AND ([Ruta_Grafico_Anterior_Dep] = @Original_Ruta_Grafico_Anterior_Dep) AND ([Ruta_Grafico_Scroll_Comanda_Up] = @Original_Ruta_Grafico_Scroll_Comanda_Up) AND ([Ruta_Grafico_Scroll_Comanda_Down] = @Original_Ruta_Grafico_Scroll_Comanda_Down) AND ([Color_Boton_Scroll_Comanda] = @Original_Color_Boton_Scroll_Comanda) AND ([Color_Boton_Scroll_Comanda_Pulsado] = @Original_Color_Boton_Scroll_Comanda_Pulsado) AND ([Color_Boton_Scroll_Comanda_Borde] = @Original_Color_Boton_Scroll_Comanda_Borde) AND ([Ruta_Grafico_Scroll_Packs_Up] = @Original_Ruta_Grafico_Scroll_Packs_Up) AND ([Ruta_Grafico_Scroll_Packs_Down] = @Original_Ruta_Grafico_Scroll_Packs_Down) AND ([Color_Boton_Scroll_Packs_Pulsado] = @Original_Color_Boton_Scroll_Packs_Pulsado) AND ([Color_Boton_Scroll_Packs] = @Original_Color_Boton_Scroll_Packs) AND ([Color_Boton_Scroll_Packs_Borde] = @Original_Color_Boton_Scroll_Packs_Borde) AND ([Color_FondoRow_Comanda] = @Original_Color_FondoRow_Comanda) AND ([Color_FondoRowAlternate_Comanda] = @Original_Color_FondoRowAlternate_Comanda) AND ([Color_FondoRowSelected_Comanda] = @Original_Color_FondoRowSelected_Comanda) AND ([Color_LetraRowSelected_Comanda] = @Original_Color_LetraRowSelected_Comanda) AND ([Color_Fondo_GridPacks] = @Original_Color_Fondo_GridPacks) AND ([Color_Letra_GridPacks] = @Original_Color_Letra_GridPacks) AND ([Color_FondoRow_GridPacks] = @Original_Color_FondoRow_GridPacks) AND ([Color_FondoRowAlternate_GridPacks] = @Original_Color_FondoRowAlternate_GridPacks) AND ([Color_FondoRowSelected_GridPacks] = @Original_Color_FondoRowSelected_GridPacks) AND ([Color_LetraRowSelected_GridPacks] = @Original_Color_LetraRowSelected_GridPacks) AND ([GridPacks_Con_Borde] = @Original_GridPacks_Con_Borde) AND ([Color_Borde_GridPacks] = @Original_Color_Borde_GridPacks) AND ([Color_FondoGroupRow_GridPacks] = @Original_Color_FondoGroupRow_GridPacks) AND ([Color_LetraGroupRow_GridPacks] = @Original_Color_LetraGroupRow_GridPacks) AND ([Color_Texto_Modo1] = @Original_Color_Texto_Modo1) AND ([Color_Texto_Modo2] = @Original_Color_Texto_Modo2) AND ([Color_Texto_Modo3] = @Original_Color_Texto_Modo3) AND ([EntradaDeCodigoNumerica_Modo1] = @Original_EntradaDeCodigoNumerica_Modo1) AND ([EntradaDeCodigoNumerica_Modo2] = @Original_EntradaDeCodigoNumerica_Modo2) AND ([EntradaDeCodigoNumerica_Modo3] = @Original_EntradaDeCodigoNumerica_Modo3) AND ([Activar_RecargaTarjetas] = @Original_Activar_RecargaTarjetas) AND ([Descripcion_RecargaTarjetas] = @Original_Descripcion_RecargaTarjetas) AND ([Ruta_Grafico_RecargaTarjetas] = @Original_Ruta_Grafico_RecargaTarjetas) AND ([Color_Texto_RecargaTarjetas] = @Original_Color_Texto_RecargaTarjetas) AND ([AlContado_DisponibleParaRecargaTarjeta] = @Original_AlContado_DisponibleParaRecargaTarjeta) AND ([ConTarjeta_DisponibleParaRecargaTarjeta] = @Original_ConTarjeta_DisponibleParaRecargaTarjeta) AND ([CerrarDoc_TarjetaPrepago] = @Original_CerrarDoc_TarjetaPrepago) AND ([Ruta_Grafico_Pago_TarjetaPrepago] = @Original_Ruta_Grafico_Pago_TarjetaPrepago) AND ([Color_Texto_Pago_TarjetaPrepago] = @Original_Color_Texto_Pago_TarjetaPrepago) AND ([FormaPago_TarjetaPrepago] = @Original_FormaPago_TarjetaPrepago))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Boton_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Boton_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Precio_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Precio_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_Seleccionada_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Boton_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Boton_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Precio_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Precio_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_Seleccionada_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago_Tarjeta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_Tarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Bandera_Idioma", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CerrarDoc_ConTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_ConTarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CerrarDoc_AlContado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_AlContado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CerrarDoc_PagoEnBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_PagoEnBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Boton_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Boton_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Precio_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Precio_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_Seleccionada_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TiempoParaCancelarComanda", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoParaCancelarComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_PantallaPrincipal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_PantallaPrincipal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Articulos_SubTitulos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Articulos_SubTitulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_PantallaPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_PantallaPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Articulos_SubTitulos_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Articulos_SubTitulos_Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mostrar_Puntero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mostrar_Puntero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Vending", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento_Unico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Unico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Departamento_Unico", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departamento_Unico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TiempoTransicion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoTransicion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Comanda_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Modo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Comanda_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Modo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Comanda_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Nombre_Establecimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Nombre_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPrincipal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPrincipal_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal_Pulsado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPrincipal_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Con_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Con_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Boton_Siguiente_Dep", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_Siguiente_Dep", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_Boton_Siguiente_Dep", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Boton_Siguiente_Dep", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPacks_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks_Pulsado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPacks_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalComanda_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalComanda_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalComanda_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalPack_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalPack_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalPack_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comanda_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comanda_Con_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Siguiente_Plus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Siguiente_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Anterior_Plus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Anterior_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Pago_Efectivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Efectivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Pago_Tarjeta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Tarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Pago_Barra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Pago_Efectivo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Efectivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Pago_Tarjeta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Tarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Pago_Barra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Siguiente_Dep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Siguiente_Dep", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Anterior_Dep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Anterior_Dep", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Scroll_Comanda_Up", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Comanda_Up", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Scroll_Comanda_Down", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Comanda_Down", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Comanda_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda_Pulsado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Comanda_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Scroll_Packs_Up", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Packs_Up", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Scroll_Packs_Down", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Packs_Down", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Packs_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs_Pulsado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Packs_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRow_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRow_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRowAlternate_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowAlternate_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRowSelected_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowSelected_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LetraRowSelected_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraRowSelected_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRow_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRowAlternate_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowAlternate_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRowSelected_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowSelected_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LetraRowSelected_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraRowSelected_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GridPacks_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GridPacks_Con_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoGroupRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoGroupRow_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LetraGroupRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraGroupRow_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Modo1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Modo2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Modo3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EntradaDeCodigoNumerica_Modo1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EntradaDeCodigoNumerica_Modo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EntradaDeCodigoNumerica_Modo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_RecargaTarjetas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_RecargaTarjetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_RecargaTarjetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_RecargaTarjetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_RecargaTarjetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_RecargaTarjetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_RecargaTarjetas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_RecargaTarjetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AlContado_DisponibleParaRecargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlContado_DisponibleParaRecargaTarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConTarjeta_DisponibleParaRecargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConTarjeta_DisponibleParaRecargaTarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CerrarDoc_TarjetaPrepago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_TarjetaPrepago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Pago_TarjetaPrepago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_TarjetaPrepago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Pago_TarjetaPrepago", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_TarjetaPrepago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago_TarjetaPrepago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_TarjetaPrepago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Config_Vending] ([Terminal], [Descripcion], [Num_Perfil], [Tipo_Precio], [PassWord], [Nombre_Establecimiento], [Ruta_Grafico], [Color_Fondo_Boton_1], [Color_Letra_Boton_1], [Color_Fondo_Precio_1], [Color_Letra_Precio_1], [Color_Circulo_1], [Color_Circulo_Seleccionada_1], [Color_Fondo_Boton_2], [Color_Letra_Boton_2], [Color_Fondo_Precio_2], [Color_Letra_Precio_2], [Color_Circulo_2], [Color_Circulo_Seleccionada_2], [Empleado], [FormaPago_Tarjeta], [MostrarDesc_SelecIdioma], [Ruta_Bandera_Idioma], [Descripcion_Idioma], [CerrarDoc_ConTarjeta], [CerrarDoc_AlContado], [CerrarDoc_PagoEnBarra], [Color_Fondo_Boton_3], [Color_Letra_Boton_3], [Color_Fondo_Precio_3], [Color_Letra_Precio_3], [Color_Circulo_3], [Color_Circulo_Seleccionada_3], [TiempoParaCancelarComanda], [Color_Fondo_PantallaPrincipal], [Color_Fondo_Comanda], [Color_Letra_Comanda], [Color_Letra_Articulos_SubTitulos], [Color_Fondo_PantallaPacks], [Color_Letra_Articulos_SubTitulos_Packs], [Mostrar_Puntero], [Tipo_Vending], [Departamento_Unico], [Cod_Departamento_Unico], [TiempoTransicion], [Descripcion_Modo1], [Comentario_Comanda_Modo1], [Ruta_Grafico_Modo1], [Activar_Modo2], [Descripcion_Modo2], [Comentario_Comanda_Modo2], [Ruta_Grafico_Modo2], [Num_Perfil_Modo2], [Tipo_Precio_Modo2], [Empleado_Modo2], [Activar_Modo3], [Descripcion_Modo3], [Comentario_Comanda_Modo3], [Ruta_Grafico_Modo3], [Num_Perfil_Modo3], [Tipo_Precio_Modo3], [Empleado_Modo3], [Color_Nombre_Establecimiento], [Color_Botones_PantallaPrincipal], [Color_Botones_PantallaPrincipal_Pulsado], [Color_Botones_PantallaPrincipal_Borde], [Articulos_Con_Borde], [Departamentos_Con_Borde], [Color_Fondo_Boton_Siguiente_Dep], [Color_Borde_Boton_Siguiente_Dep], [Color_Botones_PantallaPacks], [Color_Botones_PantallaPacks_Pulsado], [Color_Botones_PantallaPacks_Borde], [Color_TotalComanda_Fondo], [Color_TotalComanda_Texto], [Color_TotalComanda_Borde], [Color_TotalPack_Fondo], [Color_TotalPack_Texto], [Color_TotalPack_Borde], [Comanda_Con_Borde], [Color_Borde_Comanda], [Ruta_Grafico_Siguiente_Plus], [Ruta_Grafico_Anterior_Plus], [Ruta_Grafico_Pago_Efectivo], [Ruta_Grafico_Pago_Tarjeta], [Ruta_Grafico_Pago_Barra], [Color_Texto_Pago_Efectivo], [Color_Texto_Pago_Tarjeta], [Color_Texto_Pago_Barra], [Ruta_Grafico_Siguiente_Dep], [Ruta_Grafico_Anterior_Dep], [Ruta_Grafico_Scroll_Comanda_Up], [Ruta_Grafico_Scroll_Comanda_Down], [Color_Boton_Scroll_Comanda], [Color_Boton_Scroll_Comanda_Pulsado], [Color_Boton_Scroll_Comanda_Borde], [Ruta_Grafico_Scroll_Packs_Up], [Ruta_Grafico_Scroll_Packs_Down], [Color_Boton_Scroll_Packs_Pulsado], [Color_Boton_Scroll_Packs], [Color_Boton_Scroll_Packs_Borde], [Color_FondoRow_Comanda], [Color_FondoRowAlternate_Comanda], [Color_FondoRowSelected_Comanda], [Color_LetraRowSelected_Comanda], [Color_Fondo_GridPacks], [Color_Letra_GridPacks], [Color_FondoRow_GridPacks], [Color_FondoRowAlternate_GridPacks], [Color_FondoRowSelected_GridPacks], [Color_LetraRowSelected_GridPacks], [GridPacks_Con_Borde], [Color_Borde_GridPacks], [Color_FondoGroupRow_GridPacks], [Color_LetraGroupRow_GridPacks], [Color_Texto_Modo1], [Color_Texto_Modo2], [Color_Texto_Modo3], [EntradaDeCodigoNumerica_Modo1], [EntradaDeCodigoNumerica_Modo2], [EntradaDeCodigoNumerica_Modo3], [Activar_RecargaTarjetas], [Descripcion_RecargaTarjetas], [Ruta_Grafico_RecargaTarjetas], [Color_Texto_RecargaTarjetas], [AlContado_DisponibleParaRecargaTarjeta], [ConTarjeta_DisponibleParaRecargaTarjeta], [CerrarDoc_TarjetaPrepago], [Ruta_Grafico_Pago_TarjetaPrepago], [Color_Texto_Pago_TarjetaPrepago], [FormaPago_TarjetaPrepago]) VALUES (@Terminal, @Descripcion, @Num_Perfil, @Tipo_Precio, @PassWord, @Nombre_Establecimiento, @Ruta_Grafico, @Color_Fondo_Boton_1, @Color_Letra_Boton_1, @Color_Fondo_Precio_1, @Color_Letra_Precio_1, @Color_Circulo_1, @Color_Circulo_Seleccionada_1, @Color_Fondo_Boton_2, @Color_Letra_Boton_2, @Color_Fondo_Precio_2, @Color_Letra_Precio_2, @Color_Circulo_2, @Color_Circulo_Seleccionada_2, @Empleado, @FormaPago_Tarjeta, @MostrarDesc_SelecIdioma, @Ruta_Bandera_Idioma, @Descripcion_Idioma, @CerrarDoc_ConTarjeta, @CerrarDoc_AlContado, @CerrarDoc_PagoEnBarra, @Color_Fondo_Boton_3, @Color_Letra_Boton_3, @Color_Fondo_Precio_3, @Color_Letra_Precio_3, @Color_Circulo_3, @Color_Circulo_Seleccionada_3, @TiempoParaCancelarComanda, @Color_Fondo_PantallaPrincipal, @Color_Fondo_Comanda, @Color_Letra_Comanda, @Color_Letra_Articulos_SubTitulos, @Color_Fondo_PantallaPacks, @Color_Letra_Articulos_SubTitulos_Packs, @Mostrar_Puntero, @Tipo_Vending, @Departamento_Unico, @Cod_Departamento_Unico, @TiempoTransicion, @Descripcion_Modo1, @Comentario_Comanda_Modo1, @Ruta_Grafico_Modo1, @Activar_Modo2, @Descripcion_Modo2, @Comentario_Comanda_Modo2, @Ruta_Grafico_Modo2, @Num_Perfil_Modo2, @Tipo_Precio_Modo2, @Empleado_Modo2, @Activar_Modo3, @Descripcion_Modo3, @Comentario_Comanda_Modo3, @Ruta_Grafico_Modo3, @Num_Perfil_Modo3, @Tipo_Precio_Modo3, @Empleado_Modo3, @Color_Nombre_Establecimiento, @Color_Botones_PantallaPrincipal, @Color_Botones_PantallaPrincipal_Pulsado, @Color_Botones_PantallaPrincipal_Borde, @Articulos_Con_Borde, @Departamentos_Con_Borde, @Color_Fondo_Boton_Siguiente_Dep, @Color_Borde_Boton_Siguiente_Dep, @Color_Botones_PantallaPacks, @Color_Botones_PantallaPacks_Pulsado, @Color_Botones_PantallaPacks_Borde, @Color_TotalComanda_Fondo, @Color_TotalComanda_Texto, @Color_TotalComanda_Borde, @Color_TotalPack_Fondo, @Color_TotalPack_Texto, @Color_TotalPack_Borde, @Comanda_Con_Borde, @Color_Borde_Comanda, @Ruta_Grafico_Siguiente_Plus, @Ruta_Grafico_Anterior_Plus, @Ruta_Grafico_Pago_Efectivo, @Ruta_Grafico_Pago_Tarjeta, @Ruta_Grafico_Pago_Barra, @Color_Texto_Pago_Efectivo, @Color_Texto_Pago_Tarjeta, @Color_Texto_Pago_Barra, @Ruta_Grafico_Siguiente_Dep, @Ruta_Grafico_Anterior_Dep, @Ruta_Grafico_Scroll_Comanda_Up, @Ruta_Grafico_Scroll_Comanda_Down, @Color_Boton_Scroll_Comanda, @Color_Boton_Scroll_Comanda_Pulsado, @Color_Boton_Scroll_Comanda_Borde, @Ruta_Grafico_Scroll_Packs_Up, @Ruta_Grafico_Scroll_Packs_Down, @Color_Boton_Scroll_Packs_Pulsado, @Color_Boton_Scroll_Packs, @Color_Boton_Scroll_Packs_Borde, @Color_FondoRow_Comanda, @Color_FondoRowAlternate_Comanda, @Color_FondoRowSelected_Comanda, @Color_LetraRowSelected_Comanda, @Color_Fondo_GridPacks, @Color_Letra_GridPacks, @Color_FondoRow_GridPacks, @Color_FondoRowAlternate_GridPacks, @Color_FondoRowSelected_GridPacks, @Color_LetraRowSelected_GridPacks, @GridPacks_Con_Borde, @Color_Borde_GridPacks, @Color_FondoGroupRow_GridPacks, @Color_LetraGroupRow_GridPacks, @Color_Texto_Modo1, @Color_Texto_Modo2, @Color_Texto_Modo3, @EntradaDeCodigoNumerica_Modo1, @EntradaDeCodigoNumerica_Modo2, @EntradaDeCodigoNumerica_Modo3, @Activar_RecargaTarjetas, @Descripcion_RecargaTarjetas, @Ruta_Grafico_RecargaTarjetas, @Color_Texto_RecargaTarjetas, @AlContado_DisponibleParaRecargaTarjeta, @ConTarjeta_DisponibleParaRecargaTarjeta, @CerrarDoc_TarjetaPrepago, @Ruta_Grafico_Pago_TarjetaPrepago, @Color_Texto_Pago_TarjetaPrepago, @FormaPago_TarjetaPrepago)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Boton_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Boton_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Precio_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Precio_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_Seleccionada_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Boton_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Boton_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Precio_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Precio_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_Seleccionada_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago_Tarjeta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_Tarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Bandera_Idioma", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CerrarDoc_ConTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_ConTarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CerrarDoc_AlContado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_AlContado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CerrarDoc_PagoEnBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_PagoEnBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Boton_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Boton_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Precio_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Precio_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_Seleccionada_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TiempoParaCancelarComanda", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoParaCancelarComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_PantallaPrincipal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_PantallaPrincipal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Articulos_SubTitulos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Articulos_SubTitulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_PantallaPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_PantallaPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Articulos_SubTitulos_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Articulos_SubTitulos_Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mostrar_Puntero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mostrar_Puntero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Vending", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento_Unico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Unico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Departamento_Unico", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departamento_Unico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TiempoTransicion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoTransicion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Comanda_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Modo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Comanda_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Modo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Comanda_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Nombre_Establecimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Nombre_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPrincipal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPrincipal_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal_Pulsado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPrincipal_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Con_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Con_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Boton_Siguiente_Dep", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_Siguiente_Dep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_Boton_Siguiente_Dep", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Boton_Siguiente_Dep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPacks_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks_Pulsado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPacks_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalComanda_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalComanda_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalComanda_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalPack_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalPack_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalPack_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comanda_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comanda_Con_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Siguiente_Plus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Siguiente_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Anterior_Plus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Anterior_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Pago_Efectivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Efectivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Pago_Tarjeta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Tarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Pago_Barra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Pago_Efectivo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Efectivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Pago_Tarjeta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Tarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Pago_Barra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Siguiente_Dep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Siguiente_Dep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Anterior_Dep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Anterior_Dep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Scroll_Comanda_Up", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Comanda_Up", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Scroll_Comanda_Down", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Comanda_Down", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Comanda_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda_Pulsado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Comanda_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Scroll_Packs_Up", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Packs_Up", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Scroll_Packs_Down", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Packs_Down", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Packs_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs_Pulsado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Packs_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRow_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRow_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRowAlternate_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowAlternate_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRowSelected_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowSelected_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LetraRowSelected_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraRowSelected_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRow_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRowAlternate_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowAlternate_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRowSelected_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowSelected_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LetraRowSelected_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraRowSelected_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GridPacks_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GridPacks_Con_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoGroupRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoGroupRow_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LetraGroupRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraGroupRow_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Modo1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Modo2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Modo3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntradaDeCodigoNumerica_Modo1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntradaDeCodigoNumerica_Modo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntradaDeCodigoNumerica_Modo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_RecargaTarjetas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_RecargaTarjetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_RecargaTarjetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_RecargaTarjetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_RecargaTarjetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_RecargaTarjetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_RecargaTarjetas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_RecargaTarjetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlContado_DisponibleParaRecargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlContado_DisponibleParaRecargaTarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConTarjeta_DisponibleParaRecargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConTarjeta_DisponibleParaRecargaTarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CerrarDoc_TarjetaPrepago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_TarjetaPrepago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Pago_TarjetaPrepago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_TarjetaPrepago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Pago_TarjetaPrepago", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_TarjetaPrepago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago_TarjetaPrepago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_TarjetaPrepago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Config_Vending] SET [Terminal] = @Terminal, [Descripcion] = @Descripcion, [Num_Perfil] = @Num_Perfil, [Tipo_Precio] = @Tipo_Precio, [PassWord] = @PassWord, [Nombre_Establecimiento] = @Nombre_Establecimiento, [Ruta_Grafico] = @Ruta_Grafico, [Color_Fondo_Boton_1] = @Color_Fondo_Boton_1, [Color_Letra_Boton_1] = @Color_Letra_Boton_1, [Color_Fondo_Precio_1] = @Color_Fondo_Precio_1, [Color_Letra_Precio_1] = @Color_Letra_Precio_1, [Color_Circulo_1] = @Color_Circulo_1, [Color_Circulo_Seleccionada_1] = @Color_Circulo_Seleccionada_1, [Color_Fondo_Boton_2] = @Color_Fondo_Boton_2, [Color_Letra_Boton_2] = @Color_Letra_Boton_2, [Color_Fondo_Precio_2] = @Color_Fondo_Precio_2, [Color_Letra_Precio_2] = @Color_Letra_Precio_2, [Color_Circulo_2] = @Color_Circulo_2, [Color_Circulo_Seleccionada_2] = @Color_Circulo_Seleccionada_2, [Empleado] = @Empleado, [FormaPago_Tarjeta] = @FormaPago_Tarjeta, [MostrarDesc_SelecIdioma] = @MostrarDesc_SelecIdioma, [Ruta_Bandera_Idioma] = @Ruta_Bandera_Idioma, [Descripcion_Idioma] = @Descripcion_Idioma, [CerrarDoc_ConTarjeta] = @CerrarDoc_ConTarjeta, [CerrarDoc_AlContado] = @CerrarDoc_AlContado, [CerrarDoc_PagoEnBarra] = @CerrarDoc_PagoEnBarra, [Color_Fondo_Boton_3] = @Color_Fondo_Boton_3, [Color_Letra_Boton_3] = @Color_Letra_Boton_3, [Color_Fondo_Precio_3] = @Color_Fondo_Precio_3, [Color_Letra_Precio_3] = @Color_Letra_Precio_3, [Color_Circulo_3] = @Color_Circulo_3, [Color_Circulo_Seleccionada_3] = @Color_Circulo_Seleccionada_3, [TiempoParaCancelarComanda] = @TiempoParaCancelarComanda, [Color_Fondo_PantallaPrincipal] = @Color_Fondo_PantallaPrincipal, [Color_Fondo_Comanda] = @Color_Fondo_Comanda, [Color_Letra_Comanda] = @Color_Letra_Comanda, [Color_Letra_Articulos_SubTitulos] = @Color_Letra_Articulos_SubTitulos, [Color_Fondo_PantallaPacks] = @Color_Fondo_PantallaPacks, [Color_Letra_Articulos_SubTitulos_Packs] = @Color_Letra_Articulos_SubTitulos_Packs, [Mostrar_Puntero] = @Mostrar_Puntero, [Tipo_Vending] = @Tipo_Vending, [Departamento_Unico] = @Departamento_Unico, [Cod_Departamento_Unico] = @Cod_Departamento_Unico, [TiempoTransicion] = @TiempoTransicion, [Descripcion_Modo1] = @Descripcion_Modo1, [Comentario_Comanda_Modo1] = @Comentario_Comanda_Modo1, [Ruta_Grafico_Modo1] = @Ruta_Grafico_Modo1, [Activar_Modo2] = @Activar_Modo2, [Descripcion_Modo2] = @Descripcion_Modo2, [Comentario_Comanda_Modo2] = @Comentario_Comanda_Modo2, [Ruta_Grafico_Modo2] = @Ruta_Grafico_Modo2, [Num_Perfil_Modo2] = @Num_Perfil_Modo2, [Tipo_Precio_Modo2] = @Tipo_Precio_Modo2, [Empleado_Modo2] = @Empleado_Modo2, [Activar_Modo3] = @Activar_Modo3, [Descripcion_Modo3] = @Descripcion_Modo3, [Comentario_Comanda_Modo3] = @Comentario_Comanda_Modo3, [Ruta_Grafico_Modo3] = @Ruta_Grafico_Modo3, [Num_Perfil_Modo3] = @Num_Perfil_Modo3, [Tipo_Precio_Modo3] = @Tipo_Precio_Modo3, [Empleado_Modo3] = @Empleado_Modo3, [Color_Nombre_Establecimiento] = @Color_Nombre_Establecimiento, [Color_Botones_PantallaPrincipal] = @Color_Botones_PantallaPrincipal, [Color_Botones_PantallaPrincipal_Pulsado] = @Color_Botones_PantallaPrincipal_Pulsado, [Color_Botones_PantallaPrincipal_Borde] = @Color_Botones_PantallaPrincipal_Borde, [Articulos_Con_Borde] = @Articulos_Con_Borde, [Departamentos_Con_Borde] = @Departamentos_Con_Borde, [Color_Fondo_Boton_Siguiente_Dep] = @Color_Fondo_Boton_Siguiente_Dep, [Color_Borde_Boton_Siguiente_Dep] = @Color_Borde_Boton_Siguiente_Dep, [Color_Botones_PantallaPacks] = @Color_Botones_PantallaPacks, [Color_Botones_PantallaPacks_Pulsado] = @Color_Botones_PantallaPacks_Pulsado, [Color_Botones_PantallaPacks_Borde] = @Color_Botones_PantallaPacks_Borde, [Color_TotalComanda_Fondo] = @Color_TotalComanda_Fondo, [Color_TotalComanda_Texto] = @Color_TotalComanda_Texto, [Color_TotalComanda_Borde] = @Color_TotalComanda_Borde, [Color_TotalPack_Fondo] = @Color_TotalPack_Fondo, [Color_TotalPack_Texto] = @Color_TotalPack_Texto, [Color_TotalPack_Borde] = @Color_TotalPack_Borde, [Comanda_Con_Borde] = @Comanda_Con_Borde, [Color_Borde_Comanda] = @Color_Borde_Comanda, [Ruta_Grafico_Siguiente_Plus] = @Ruta_Grafico_Siguiente_Plus, [Ruta_Grafico_Anterior_Plus] = @Ruta_Grafico_Anterior_Plus, [Ruta_Grafico_Pago_Efectivo] = @Ruta_Grafico_Pago_Efectivo, [Ruta_Grafico_Pago_Tarjeta] = @Ruta_Grafico_Pago_Tarjeta, [Ruta_Grafico_Pago_Barra] = @Ruta_Grafico_Pago_Barra, [Color_Texto_Pago_Efectivo] = @Color_Texto_Pago_Efectivo, [Color_Texto_Pago_Tarjeta] = @Color_Texto_Pago_Tarjeta, [Color_Texto_Pago_Barra] = @Color_Texto_Pago_Barra, [Ruta_Grafico_Siguiente_Dep] = @Ruta_Grafico_Siguiente_Dep, [Ruta_Grafico_Anterior_Dep] = @Ruta_Grafico_Anterior_Dep, [Ruta_Grafico_Scroll_Comanda_Up] = @Ruta_Grafico_Scroll_Comanda_Up, [Ruta_Grafico_Scroll_Comanda_Down] = @Ruta_Grafico_Scroll_Comanda_Down, [Color_Boton_Scroll_Comanda] = @Color_Boton_Scroll_Comanda, [Color_Boton_Scroll_Comanda_Pulsado] = @Color_Boton_Scroll_Comanda_Pulsado, [Color_Boton_Scroll_Comanda_Borde] = @Color_Boton_Scroll_Comanda_Borde, [Ruta_Grafico_Scroll_Packs_Up] = @Ruta_Grafico_Scroll_Packs_Up, [Ruta_Grafico_Scroll_Packs_Down] = @Ruta_Grafico_Scroll_Packs_Down, [Color_Boton_Scroll_Packs_Pulsado] = @Color_Boton_Scroll_Packs_Pulsado, [Color_Boton_Scroll_Packs] = @Color_Boton_Scroll_Packs, [Color_Boton_Scroll_Packs_Borde] = @Color_Boton_Scroll_Packs_Borde, [Color_FondoRow_Comanda] = @Color_FondoRow_Comanda, [Color_FondoRowAlternate_Comanda] = @Color_FondoRowAlternate_Comanda, [Color_FondoRowSelected_Comanda] = @Color_FondoRowSelected_Comanda, [Color_LetraRowSelected_Comanda] = @Color_LetraRowSelected_Comanda, [Color_Fondo_GridPacks] = @Color_Fondo_GridPacks, [Color_Letra_GridPacks] = @Color_Letra_GridPacks, [Color_FondoRow_GridPacks] = @Color_FondoRow_GridPacks, [Color_FondoRowAlternate_GridPacks] = @Color_FondoRowAlternate_GridPacks, [Color_FondoRowSelected_GridPacks] = @Color_FondoRowSelected_GridPacks, [Color_LetraRowSelected_GridPacks] = @Color_LetraRowSelected_GridPacks, [GridPacks_Con_Borde] = @GridPacks_Con_Borde, [Color_Borde_GridPacks] = @Color_Borde_GridPacks, [Color_FondoGroupRow_GridPacks] = @Color_FondoGroupRow_GridPacks, [Color_LetraGroupRow_GridPacks] = @Color_LetraGroupRow_GridPacks, [Color_Texto_Modo1] = @Color_Texto_Modo1, [Color_Texto_Modo2] = @Color_Texto_Modo2, [Color_Texto_Modo3] = @Color_Texto_Modo3, [EntradaDeCodigoNumerica_Modo1] = @EntradaDeCodigoNumerica_Modo1, [EntradaDeCodigoNumerica_Modo2] = @EntradaDeCodigoNumerica_Modo2, [EntradaDeCodigoNumerica_Modo3] = @EntradaDeCodigoNumerica_Modo3, [Activar_RecargaTarjetas] = @Activar_RecargaTarjetas, [Descripcion_RecargaTarjetas] = @Descripcion_RecargaTarjetas, [Ruta_Grafico_RecargaTarjetas] = @Ruta_Grafico_RecargaTarjetas, [Color_Texto_RecargaTarjetas] = @Color_Texto_RecargaTarjetas, [AlContado_DisponibleParaRecargaTarjeta] = @AlContado_DisponibleParaRecargaTarjeta, [ConTarjeta_DisponibleParaRecargaTarjeta] = @ConTarjeta_DisponibleParaRecargaTarjeta, [CerrarDoc_TarjetaPrepago] = @CerrarDoc_TarjetaPrepago, [Ruta_Grafico_Pago_TarjetaPrepago] = @Ruta_Grafico_Pago_TarjetaPrepago, [Color_Texto_Pago_TarjetaPrepago] = @Color_Texto_Pago_TarjetaPrepago, [FormaPago_TarjetaPrepago] = @FormaPago_TarjetaPrepago WHERE (([Terminal] = @Original_Terminal) AND ([Descripcion] = @Original_Descripcion) AND ([Num_Perfil] = @Original_Num_Perfil) AND ([Tipo_Precio] = @Original_Tipo_Precio) AND ([PassWord] = @Original_PassWord) AND ([Nombre_Establecimiento] = @Original_Nombre_Establecimiento) AND ([Ruta_Grafico] = @Original_Ruta_Grafico) AND ([Color_Fondo_Boton_1] = @Original_Color_Fondo_Boton_1) AND ([Color_Letra_Boton_1] = @Original_Color_Letra_Boton_1) AND ([Color_Fondo_Precio_1] = @Original_Color_Fondo_Precio_1) AND ([Color_Letra_Precio_1] = @Original_Color_Letra_Precio_1) AND ([Color_Circulo_1] = @Original_Color_Circulo_1) AND ([Color_Circulo_Seleccionada_1] = @Original_Color_Circulo_Seleccionada_1) AND ([Color_Fondo_Boton_2] = @Original_Color_Fondo_Boton_2) AND ([Color_Letra_Boton_2] = @Original_Color_Letra_Boton_2) AND ([Color_Fondo_Precio_2] = @Original_Color_Fondo_Precio_2) AND ([Color_Letra_Precio_2] = @Original_Color_Letra_Precio_2) AND ([Color_Circulo_2] = @Original_Color_Circulo_2) AND ([Color_Circulo_Seleccionada_2] = @Original_Color_Circulo_Seleccionada_2) AND ([Empleado] = @Original_Empleado) AND ([FormaPago_Tarjeta] = @Original_FormaPago_Tarjeta) AND ([MostrarDesc_SelecIdioma] = @Original_MostrarDesc_SelecIdioma) AND ([Ruta_Bandera_Idioma] = @Original_Ruta_Bandera_Idioma) AND ([Descripcion_Idioma] = @Original_Descripcion_Idioma) AND ([CerrarDoc_ConTarjeta] = @Original_CerrarDoc_ConTarjeta) AND ([CerrarDoc_AlContado] = @Original_CerrarDoc_AlContado) AND ([CerrarDoc_PagoEnBarra] = @Original_CerrarDoc_PagoEnBarra) AND ([Color_Fondo_Boton_3] = @Original_Color_Fondo_Boton_3) AND ([Color_Letra_Boton_3] = @Original_Color_Letra_Boton_3) AND ([Color_Fondo_Precio_3] = @Original_Color_Fondo_Precio_3) AND ([Color_Letra_Precio_3] = @Original_Color_Letra_Precio_3) AND ([Color_Circulo_3] = @Original_Color_Circulo_3) AND ([Color_Circulo_Seleccionada_3] = @Original_Color_Circulo_Seleccionada_3) AND ([TiempoParaCancelarComanda] = @Original_TiempoParaCancelarComanda) AND ([Color_Fondo_PantallaPrincipal] = @Original_Color_Fondo_PantallaPrincipal) AND ([Color_Fondo_Comanda] = @Original_Color_Fondo_Comanda) AND ([Color_Letra_Comanda] = @Original_Color_Letra_Comanda) AND ([Color_Letra_Articulos_SubTitulos] = @Original_Color_Letra_Articulos_SubTitulos) AND ([Color_Fondo_PantallaPacks] = @Original_Color_Fondo_PantallaPacks) AND ([Color_Letra_Articulos_SubTitulos_Packs] = @Original_Color_Letra_Articulos_SubTitulos_Packs) AND ([Mostrar_Puntero] = @Original_Mostrar_Puntero) AND ([Tipo_Vending] = @Original_Tipo_Vending) AND ([Departamento_Unico] = @Original_Departamento_Unico) AND ([Cod_Departamento_Unico] = @Original_Cod_Departamento_Unico) AND ([TiempoTransicion] = @Original_TiempoTransicion) AND ([Descripcion_Modo1] = @Original_Descripcion_Modo1) AND ([Comentario_Comanda_Modo1] = @Original_Comentario_Comanda_Modo1) AND ([Ruta_Grafico_Modo1] = @Original_Ruta_Grafico_Modo1) AND ([Activar_Modo2] = @Original_Activar_Modo2) AND ([Descripcion_Modo2] = @Original_Descripcion_Modo2) AND ([Comentario_Comanda_Modo2] = @Original_Comentario_Comanda_Modo2) AND ([Ruta_Grafico_Modo2] = @Original_Ruta_Grafico_Modo2) AND ([Num_Perfil_Modo2] = @Original_Num_Perfil_Modo2) AND ([Tipo_Precio_Modo2] = @Original_Tipo_Precio_Modo2) AND ([Empleado_Modo2] = @Original_Empleado_Modo2) AND ([Activar_Modo3] = @Original_Activar_Modo3) AND ([Descripcion_Modo3] = @Original_Descripcion_Modo3) AND ([Comentario_Comanda_Modo3] = @Original_Comentario_Comanda_Modo3) AND ([Ruta_Grafico_Modo3] = @Original_Ruta_Grafico_Modo3) AND ([Num_Perfil_Modo3] = @Original_Num_Perfil_Modo3) AND ([Tipo_Precio_Modo3] = @Original_Tipo_Precio_Modo3) AND ([Empleado_Modo3] = @Original_Empleado_Modo3) AND ([Color_Nombre_Establecimiento] = @Original_Color_Nombre_Establecimiento) AND ([Color_Botones_PantallaPrincipal] = @Original_Color_Botones_PantallaPrincipal) AND ([Color_Botones_PantallaPrincipal_Pulsado] = @Original_Color_Botones_PantallaPrincipal_Pulsado) AND ([Color_Botones_PantallaPrincipal_Borde] = @Original_Color_Botones_PantallaPrincipal_Borde) AND ([Articulos_Con_Borde] = @Original_Articulos_Con_Borde) AND ([Departamentos_Con_Borde] = @Original_Departamentos_Con_Borde) AND ([Color_Fondo_Boton_Siguiente_Dep] = @Original_Color_Fondo_Boton_Siguiente_Dep) AND ([Color_Borde_Boton_Siguiente_Dep] = @Original_Color_Borde_Boton_Siguiente_Dep) AND ([Color_Botones_PantallaPacks] = @Original_Color_Botones_PantallaPacks) AND ([Color_Botones_PantallaPacks_Pulsado] = @Original_Color_Botones_PantallaPacks_Pulsado) AND ([Color_Botones_PantallaPacks_Borde] = @Original_Color_Botones_PantallaPacks_Borde) AND ([Color_TotalComanda_Fondo] = @Original_Color_TotalComanda_Fondo) AND ([Color_TotalComanda_Texto] = @Original_Color_TotalComanda_Texto) AND ([Color_TotalComanda_Borde] = @Original_Color_TotalComanda_Borde) AND ([Color_TotalPack_Fondo] = @Original_Color_TotalPack_Fondo) AND ([Color_TotalPack_Texto] = @Original_Color_TotalPack_Texto) AND ([Color_TotalPack_Borde] = @Original_Color_TotalPack_Borde) AND ([Comanda_Con_Borde] = @Original_Comanda_Con_Borde) AND ([Color_Borde_Comanda] = @Original_Color_Borde_Comanda) AND ([Ruta_Grafico_Siguiente_Plus] = @Original_Ruta_Grafico_Siguiente_Plus) AND ([Ruta_Grafico_Anterior_Plus] = @Original_Ruta_Grafico_Anterior_Plus) AND ([Ruta_Grafico_Pago_Efectivo] = @Original_Ruta_Grafico_Pago_Efectivo) AND ([Ruta_Grafico_Pago_Tarjeta] = @Original_Ruta_Grafico_Pago_Tarjeta) AND ([Ruta_Grafico_Pago_Barra] = @Original_Ruta_Grafico_Pago_Barra) AND ([Color_Texto_Pago_Efectivo] = @Original_Color_Texto_Pago_Efectivo) AND ([Color_Texto_Pago_Tarjeta] = @Original_Color_Texto_Pago_Tarjeta) AND ([Color_Texto_Pago_Barra] = @Original_Color_Texto_Pago_Barra) AND ([Ruta_Grafico_Siguiente_Dep] = @Original_Ruta_Grafico_Siguiente_Dep) AND ([Ruta_Grafico_Anterior_Dep] = @Original_Ruta_Grafico_Anterior_Dep) AND ([Ruta_Grafico_Scroll_Comanda_Up] = @Original_Ruta_Grafico_Scroll_Comanda_Up) AND ([Ruta_Grafico_Scroll_Comanda_Down] = @Original_Ruta_Grafico_Scroll_Comanda_Down) AND ([Color_Boton_Scroll_Comanda] = @Original_Color_Boton_Scroll_Comanda) AND ([Color_Boton_Scroll_Comanda_Pulsado] = @Original_Color_Boton_Scroll_Comanda_Pulsado) AND ([Color_Boton_Scroll_Comanda_Borde] = @Original_Color_Boton_Scroll_Comanda_Borde) AND ([Ruta_Grafico_Scroll_Packs_Up] = @Original_Ruta_Grafico_Scroll_Packs_Up) AND ([Ruta_Grafico_Scroll_Packs_Down] = @Original_Ruta_Grafico_Scroll_Packs_Down) AND ([Color_Boton_Scroll_Packs_Pulsado] = @Original_Color_Boton_Scroll_Packs_Pulsado) AND ([Color_Boton_Scroll_Packs] = @Original_Color_Boton_Scroll_Packs) AND ([Color_Boton_Scroll_Packs_Borde] = @Original_Color_Boton_Scroll_Packs_Borde) AND ([Color_FondoRow_Comanda] = @Original_Color_FondoRow_Comanda) AND ([Color_FondoRowAlternate_Comanda] = @Original_Color_FondoRowAlternate_Comanda) AND ([Color_FondoRowSelected_Comanda] = @Original_Color_FondoRowSelected_Comanda) AND ([Color_LetraRowSelected_Comanda] = @Original_Color_LetraRowSelected_Comanda) AND ([Color_Fondo_GridPacks] = @Original_Color_Fondo_GridPacks) AND ([Color_Letra_GridPacks] = @Original_Color_Letra_GridPacks) AND ([Color_FondoRow_GridPacks] = @Original_Color_FondoRow_GridPacks) AND ([Color_FondoRowAlternate_GridPacks] = @Original_Color_FondoRowAlternate_GridPacks) AND ([Color_FondoRowSelected_GridPacks] = @Original_Color_FondoRowSelected_GridPacks) AND ([Color_LetraRowSelected_GridPacks] = @Original_Color_LetraRowSelected_GridPacks) AND ([GridPacks_Con_Borde] = @Original_GridPacks_Con_Borde) AND ([Color_Borde_GridPacks] = @Original_Color_Borde_GridPacks) AND ([Color_FondoGroupRow_GridPacks] = @Original_Color_FondoGroupRow_GridPacks) AND ([Color_LetraGroupRow_GridPacks] = @Original_Color_LetraGroupRow_GridPacks) AND ([Color_Texto_Modo1] = @Original_Color_Texto_Modo1) AND ([Color_Texto_Modo2] = @Original_Color_Texto_Modo2) AND ([Color_Texto_Modo3] = @Original_Color_Texto_Modo3) AND ([EntradaDeCodigoNumerica_Modo1] = @Original_EntradaDeCodigoNumerica_Modo1) AND ([EntradaDeCodigoNumerica_Modo2] = @Original_EntradaDeCodigoNumerica_Modo2) AND ([EntradaDeCodigoNumerica_Modo3] = @Original_EntradaDeCodigoNumerica_Modo3) AND ([Activar_RecargaTarjetas] = @Original_Activar_RecargaTarjetas) AND ([Descripcion_RecargaTarjetas] = @Original_Descripcion_RecargaTarjetas) AND ([Ruta_Grafico_RecargaTarjetas] = @Original_Ruta_Grafico_RecargaTarjetas) AND ([Color_Texto_RecargaTarjetas] = @Original_Color_Texto_RecargaTarjetas) AND ([AlContado_DisponibleParaRecargaTarjeta] = @Original_AlContado_DisponibleParaRecargaTarjeta) AND ([ConTarjeta_DisponibleParaRecargaTarjeta] = @Original_ConTarjeta_DisponibleParaRecargaTarjeta) AND ([CerrarDoc_TarjetaPrepago] = @Original_CerrarDoc_TarjetaPrepago) AND ([Ruta_Grafico_Pago_TarjetaPrepago] = @Original_Ruta_Grafico_Pago_TarjetaPrepago) AND ([Color_Texto_Pago_TarjetaPrepago] = @Original_Color_Texto_Pago_TarjetaPrepago) AND ([FormaPago_TarjetaPrepago] = @Original_FormaPago_TarjetaPrepago))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Boton_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Boton_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Precio_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Precio_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_Seleccionada_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Boton_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Boton_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Precio_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Precio_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_Seleccionada_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago_Tarjeta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_Tarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Bandera_Idioma", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CerrarDoc_ConTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_ConTarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CerrarDoc_AlContado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_AlContado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CerrarDoc_PagoEnBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_PagoEnBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Boton_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Boton_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Precio_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Precio_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Circulo_Seleccionada_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TiempoParaCancelarComanda", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoParaCancelarComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_PantallaPrincipal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_PantallaPrincipal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Articulos_SubTitulos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Articulos_SubTitulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_PantallaPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_PantallaPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_Articulos_SubTitulos_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Articulos_SubTitulos_Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mostrar_Puntero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mostrar_Puntero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Vending", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento_Unico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Unico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Departamento_Unico", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departamento_Unico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TiempoTransicion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoTransicion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Comanda_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Modo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Comanda_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Modo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Comanda_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Nombre_Establecimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Nombre_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPrincipal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPrincipal_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal_Pulsado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPrincipal_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Con_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Con_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Boton_Siguiente_Dep", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_Siguiente_Dep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_Boton_Siguiente_Dep", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Boton_Siguiente_Dep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPacks_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks_Pulsado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Botones_PantallaPacks_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalComanda_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalComanda_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalComanda_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalPack_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Fondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalPack_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Texto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_TotalPack_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comanda_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comanda_Con_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Siguiente_Plus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Siguiente_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Anterior_Plus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Anterior_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Pago_Efectivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Efectivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Pago_Tarjeta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Tarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Pago_Barra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Pago_Efectivo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Efectivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Pago_Tarjeta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Tarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Pago_Barra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Siguiente_Dep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Siguiente_Dep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Anterior_Dep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Anterior_Dep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Scroll_Comanda_Up", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Comanda_Up", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Scroll_Comanda_Down", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Comanda_Down", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Comanda_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda_Pulsado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Comanda_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Scroll_Packs_Up", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Packs_Up", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Scroll_Packs_Down", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Packs_Down", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Packs_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs_Pulsado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Boton_Scroll_Packs_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRow_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRow_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRowAlternate_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowAlternate_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRowSelected_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowSelected_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LetraRowSelected_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraRowSelected_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRow_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRowAlternate_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowAlternate_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoRowSelected_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowSelected_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LetraRowSelected_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraRowSelected_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GridPacks_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GridPacks_Con_Borde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_FondoGroupRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoGroupRow_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_LetraGroupRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraGroupRow_GridPacks", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Modo1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Modo2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Modo3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntradaDeCodigoNumerica_Modo1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntradaDeCodigoNumerica_Modo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EntradaDeCodigoNumerica_Modo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_RecargaTarjetas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_RecargaTarjetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_RecargaTarjetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_RecargaTarjetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_RecargaTarjetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_RecargaTarjetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_RecargaTarjetas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_RecargaTarjetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlContado_DisponibleParaRecargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlContado_DisponibleParaRecargaTarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConTarjeta_DisponibleParaRecargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConTarjeta_DisponibleParaRecargaTarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CerrarDoc_TarjetaPrepago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_TarjetaPrepago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Pago_TarjetaPrepago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_TarjetaPrepago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Texto_Pago_TarjetaPrepago", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_TarjetaPrepago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago_TarjetaPrepago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_TarjetaPrepago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Boton_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Boton_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Precio_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Precio_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_Seleccionada_1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Boton_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Boton_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Precio_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Precio_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_Seleccionada_2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago_Tarjeta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_Tarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Bandera_Idioma", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Bandera_Idioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CerrarDoc_ConTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_ConTarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CerrarDoc_AlContado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_AlContado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CerrarDoc_PagoEnBarra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_PagoEnBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Boton_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Boton_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Boton_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Precio_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Precio_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Precio_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Precio_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Circulo_Seleccionada_3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Circulo_Seleccionada_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TiempoParaCancelarComanda", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoParaCancelarComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_PantallaPrincipal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_PantallaPrincipal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Articulos_SubTitulos", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Articulos_SubTitulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_PantallaPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_PantallaPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_Articulos_SubTitulos_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_Articulos_SubTitulos_Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mostrar_Puntero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mostrar_Puntero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Vending", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento_Unico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Unico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Departamento_Unico", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departamento_Unico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TiempoTransicion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoTransicion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Comanda_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Modo1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Modo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Comanda_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Modo2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Modo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Modo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Comanda_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Comanda_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Modo3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Perfil_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Modo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Nombre_Establecimiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Nombre_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPrincipal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPrincipal_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal_Pulsado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPrincipal_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPrincipal_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos_Con_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos_Con_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Boton_Siguiente_Dep", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Boton_Siguiente_Dep", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_Boton_Siguiente_Dep", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Boton_Siguiente_Dep", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPacks_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks_Pulsado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Botones_PantallaPacks_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Botones_PantallaPacks_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalComanda_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalComanda_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalComanda_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalComanda_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalPack_Fondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Fondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalPack_Texto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Texto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_TotalPack_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_TotalPack_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comanda_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comanda_Con_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Siguiente_Plus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Siguiente_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Anterior_Plus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Anterior_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Pago_Efectivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Efectivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Pago_Tarjeta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Tarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Pago_Barra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Pago_Efectivo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Efectivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Pago_Tarjeta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Tarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Pago_Barra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Siguiente_Dep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Siguiente_Dep", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Anterior_Dep", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Anterior_Dep", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Scroll_Comanda_Up", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Comanda_Up", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Scroll_Comanda_Down", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Comanda_Down", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Comanda_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda_Pulsado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Comanda_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Comanda_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Scroll_Packs_Up", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Packs_Up", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Scroll_Packs_Down", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Scroll_Packs_Down", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Packs_Pulsado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs_Pulsado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Packs", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Boton_Scroll_Packs_Borde", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Boton_Scroll_Packs_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRow_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRow_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRowAlternate_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowAlternate_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRowSelected_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowSelected_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LetraRowSelected_Comanda", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraRowSelected_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRow_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRowAlternate_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowAlternate_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoRowSelected_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoRowSelected_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LetraRowSelected_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraRowSelected_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GridPacks_Con_Borde", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GridPacks_Con_Borde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_FondoGroupRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_FondoGroupRow_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_LetraGroupRow_GridPacks", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_LetraGroupRow_GridPacks", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Modo1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Modo2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Modo3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EntradaDeCodigoNumerica_Modo1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EntradaDeCodigoNumerica_Modo2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EntradaDeCodigoNumerica_Modo3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EntradaDeCodigoNumerica_Modo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_RecargaTarjetas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_RecargaTarjetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_RecargaTarjetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_RecargaTarjetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_RecargaTarjetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_RecargaTarjetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_RecargaTarjetas", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_RecargaTarjetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AlContado_DisponibleParaRecargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlContado_DisponibleParaRecargaTarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConTarjeta_DisponibleParaRecargaTarjeta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConTarjeta_DisponibleParaRecargaTarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CerrarDoc_TarjetaPrepago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CerrarDoc_TarjetaPrepago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Pago_TarjetaPrepago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Pago_TarjetaPrepago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Texto_Pago_TarjetaPrepago", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Texto_Pago_TarjetaPrepago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago_TarjetaPrepago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_TarjetaPrepago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfig_Vending.Config_VendingDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function GetData() As DsConfig_Vending.Config_VendingDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfig_Vending.Config_VendingDataTable = New DsConfig_Vending.Config_VendingDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As DsConfig_Vending.Config_VendingDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As DsConfig_Vending) As Integer
            Return Me.Adapter.Update(dataSet, "Config_Vending")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace

