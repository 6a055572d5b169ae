Option Strict Off
Option Explicit On

' Typed DataSet DsComandas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsComandas

    Private Sub InitClass()
        Me.DataSetName = "DsComandas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsComandas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableComandas_Lineas = New Comandas_LineasDataTable()
        MyBase.Tables.Add(Me.tableComandas_Lineas)
        Me.tableSD_Comandas = New SD_ComandasDataTable()
        MyBase.Tables.Add(Me.tableSD_Comandas)
        Me.tableComandas_Suplementos = New Comandas_SuplementosDataTable()
        MyBase.Tables.Add(Me.tableComandas_Suplementos)
        Me.tableComandas_Cabecera = New Comandas_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableComandas_Cabecera)
        Me.tableComandas_Comentarios = New Comandas_ComentariosDataTable()
        MyBase.Tables.Add(Me.tableComandas_Comentarios)
        Me.tableComandas_Fastfood = New Comandas_FastfoodDataTable()
        MyBase.Tables.Add(Me.tableComandas_Fastfood)
        Me.tableComandas_LotesNSerie = New Comandas_LotesNSerieDataTable()
        MyBase.Tables.Add(Me.tableComandas_LotesNSerie)
        Me.tableComandas_Menus = New Comandas_MenusDataTable()
        MyBase.Tables.Add(Me.tableComandas_Menus)
        Me.tableComandas_Packs = New Comandas_PacksDataTable()
        MyBase.Tables.Add(Me.tableComandas_Packs)
        Me.tableComandas_Tratamientos = New Comandas_TratamientosDataTable()
        MyBase.Tables.Add(Me.tableComandas_Tratamientos)
        Me.tableComandas_Pagos = New Comandas_PagosDataTable()
        MyBase.Tables.Add(Me.tableComandas_Pagos)
        Me.tableSaldos_Cabecera = New Saldos_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableSaldos_Cabecera)
        Me.tableSaldos_Lineas = New Saldos_LineasDataTable()
        MyBase.Tables.Add(Me.tableSaldos_Lineas)
        Me.tableSaldos_Pagos = New Saldos_PagosDataTable()
        MyBase.Tables.Add(Me.tableSaldos_Pagos)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Comandas_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Comandas_LineasRowChangeEvent)

    Public Delegate Sub SD_ComandasRowChangeEventHandler(ByVal sender As Object, ByVal e As SD_ComandasRowChangeEvent)

    Public Delegate Sub Comandas_SuplementosRowChangeEventHandler(ByVal sender As Object, ByVal e As Comandas_SuplementosRowChangeEvent)

    Public Delegate Sub Comandas_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Comandas_CabeceraRowChangeEvent)

    Public Delegate Sub Comandas_ComentariosRowChangeEventHandler(ByVal sender As Object, ByVal e As Comandas_ComentariosRowChangeEvent)

    Public Delegate Sub Comandas_FastfoodRowChangeEventHandler(ByVal sender As Object, ByVal e As Comandas_FastfoodRowChangeEvent)

    Public Delegate Sub Comandas_LotesNSerieRowChangeEventHandler(ByVal sender As Object, ByVal e As Comandas_LotesNSerieRowChangeEvent)

    Public Delegate Sub Comandas_MenusRowChangeEventHandler(ByVal sender As Object, ByVal e As Comandas_MenusRowChangeEvent)

    Public Delegate Sub Comandas_PacksRowChangeEventHandler(ByVal sender As Object, ByVal e As Comandas_PacksRowChangeEvent)

    Public Delegate Sub Comandas_TratamientosRowChangeEventHandler(ByVal sender As Object, ByVal e As Comandas_TratamientosRowChangeEvent)

    Public Delegate Sub Comandas_PagosRowChangeEventHandler(ByVal sender As Object, ByVal e As Comandas_PagosRowChangeEvent)

    Public Delegate Sub Saldos_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Saldos_CabeceraRowChangeEvent)

    Public Delegate Sub Saldos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Saldos_LineasRowChangeEvent)

    Public Delegate Sub Saldos_PagosRowChangeEventHandler(ByVal sender As Object, ByVal e As Saldos_PagosRowChangeEvent)

    Partial Public Class Comandas_LineasDataTable

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento
            End Get
        End Property

        Public ReadOnly Property Total_Sin_Dto_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Sin_Dto_Linea
            End Get
        End Property

        Public ReadOnly Property Dto1_PctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_Pct
            End Get
        End Property

        Public ReadOnly Property Dto2_PctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto2_Pct
            End Get
        End Property

        Public ReadOnly Property Dto1_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_Importe
            End Get
        End Property

        Public ReadOnly Property Dto2_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto2_Importe
            End Get
        End Property

        Public ReadOnly Property Dto1_De_PctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_De_Pct
            End Get
        End Property

        Public ReadOnly Property Total_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Linea
            End Get
        End Property

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property Departamento_PrincipalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Principal
            End Get
        End Property

        Public ReadOnly Property Descripcion_ModificadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Modificada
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

        Public ReadOnly Property Codigo_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_IVA
            End Get
        End Property

        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property InvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacion
            End Get
        End Property

        Public ReadOnly Property Linea_Apertura_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Apertura_Auto
            End Get
        End Property

        Public ReadOnly Property Linea_Pax_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Pax_Auto
            End Get
        End Property

        Public ReadOnly Property PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal
            End Get
        End Property

        Public ReadOnly Property RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegalo
            End Get
        End Property

        Public ReadOnly Property Hora_FelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Feliz
            End Get
        End Property

        Public ReadOnly Property Precio_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Manual
            End Get
        End Property

        Public ReadOnly Property Dto1_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_Manual
            End Get
        End Property

        Public ReadOnly Property Dos_Por_UnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDos_Por_Uno
            End Get
        End Property

        Public ReadOnly Property EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada
            End Get
        End Property

        Public ReadOnly Property No_Imprimir_Ticket_Si_Valor_CeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Imprimir_Ticket_Si_Valor_Cero
            End Get
        End Property

        Public ReadOnly Property Precio_ModificableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Modificable
            End Get
        End Property

        Public ReadOnly Property Confir_Peso_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfir_Peso_Importe
            End Get
        End Property

        Public ReadOnly Property No_Avisar_Si_Precio_O_Unid_CeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Avisar_Si_Precio_O_Unid_Cero
            End Get
        End Property

        Public ReadOnly Property Precio_Teorico_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Teorico_Venta
            End Get
        End Property

        Public ReadOnly Property Precio_Sin_InvitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Sin_Invita
            End Get
        End Property

        Public ReadOnly Property Suplemento_Sin_InvitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento_Sin_Invita
            End Get
        End Property

        Public ReadOnly Property Dto1_Pct_Sin_InvitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_Pct_Sin_Invita
            End Get
        End Property

        Public ReadOnly Property Dto1_Importe_Sin_InvitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_Importe_Sin_Invita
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

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Descripcion_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Base
            End Get
        End Property

        Public ReadOnly Property Descripcion_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Departamento_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Departamento_Principal_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Principal_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Precio_Teor_Base_CombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Teor_Base_Comb
            End Get
        End Property

        Public ReadOnly Property Precio_Teor_Aux_CombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Teor_Aux_Comb
            End Get
        End Property

        Public ReadOnly Property PMC_Base_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Base_Combinado
            End Get
        End Property

        Public ReadOnly Property UPC_Base_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC_Base_Combinado
            End Get
        End Property

        Public ReadOnly Property PMC_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property UPC_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Numero_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Proporcion
            End Get
        End Property

        Public ReadOnly Property Uds_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Proporcion
            End Get
        End Property

        Public ReadOnly Property PLU_Descontar_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Descontar_Proporcion
            End Get
        End Property

        Public ReadOnly Property Tipo_Venta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Venta1
            End Get
        End Property

        Public ReadOnly Property Tipo_Venta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Venta2
            End Get
        End Property

        Public ReadOnly Property Tipo_Venta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Venta3
            End Get
        End Property

        Public ReadOnly Property Tipo_Agrupacion_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion_General
            End Get
        End Property

        Public ReadOnly Property Imp_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aux
            End Get
        End Property

        Public ReadOnly Property Nivel_ImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel_Impresion
            End Get
        End Property

        Public ReadOnly Property Uds_Impre_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Impre_Cocina
            End Get
        End Property

        Public ReadOnly Property Tipo_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Desglose
            End Get
        End Property

        Public ReadOnly Property Codigo_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Desglose
            End Get
        End Property

        Public ReadOnly Property Codigo_Desglose_Mitad2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Desglose_Mitad2
            End Get
        End Property

        Public ReadOnly Property PLU_Mitad2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Mitad2
            End Get
        End Property

        Public ReadOnly Property Mitad_Base_ComunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMitad_Base_Comun
            End Get
        End Property

        Public ReadOnly Property Puntos_PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_PLU
            End Get
        End Property

        Public ReadOnly Property Puntos_Por_x_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Por_x_Importe
            End Get
        End Property

        Public ReadOnly Property Puntos_Regalar_x_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Regalar_x_Puntos
            End Get
        End Property

        Public ReadOnly Property Total_Puntos_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Puntos_Linea
            End Get
        End Property

        Public ReadOnly Property Puntos_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Regalo
            End Get
        End Property

        Public ReadOnly Property Puntos_Regalo_SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Regalo_Suplemento
            End Get
        End Property

        Public ReadOnly Property Total_Puntos_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Puntos_Regalo
            End Get
        End Property

        Public ReadOnly Property Listada_SlipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListada_Slip
            End Get
        End Property

        Public ReadOnly Property Comprobante_EmitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComprobante_Emitido
            End Get
        End Property

        Public ReadOnly Property Creada_HandyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreada_Handy
            End Get
        End Property

        Public ReadOnly Property VieneDeLaDivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVieneDeLaDivision
            End Get
        End Property

        Public ReadOnly Property VieneDeLaSeparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVieneDeLaSeparacion
            End Get
        End Property

        Public ReadOnly Property RectificadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRectificada
            End Get
        End Property

        Public ReadOnly Property Tipo_VipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Vip
            End Get
        End Property

        Public ReadOnly Property Linea_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Oferta
            End Get
        End Property

        Public ReadOnly Property Tipo_Oferta_TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_Tda
            End Get
        End Property

        Public ReadOnly Property Tipo_Oferta_Tda_AplicadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_Tda_Aplicada
            End Get
        End Property

        Public ReadOnly Property Tipo_Articulo_Oferta_TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Articulo_Oferta_Tda
            End Get
        End Property

        Public ReadOnly Property Descrip_Oferta_TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrip_Oferta_Tda
            End Get
        End Property

        Public ReadOnly Property Precio_Sin_Oferta_TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Sin_Oferta_Tda
            End Get
        End Property

        Public ReadOnly Property Dto1_Pct_Sin_Oferta_TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_Pct_Sin_Oferta_Tda
            End Get
        End Property

        Public ReadOnly Property Dto1_Importe_Sin_Oferta_TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_Importe_Sin_Oferta_Tda
            End Get
        End Property

        Public ReadOnly Property Dto1_De_Pct_Sin_Oferta_TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_De_Pct_Sin_Oferta_Tda
            End Get
        End Property

        Public ReadOnly Property PLU_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Oferta
            End Get
        End Property

        Public ReadOnly Property EncargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncargo
            End Get
        End Property

        Public ReadOnly Property Articulo_De_PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_De_Peso
            End Get
        End Property

        Public ReadOnly Property TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTara
            End Get
        End Property

        Public ReadOnly Property Tara_PredefinidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTara_Predefinida
            End Get
        End Property

        Public ReadOnly Property RelacionesPublicasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelacionesPublicas
            End Get
        End Property

        Public ReadOnly Property ConsumicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumicion
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_ConsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Cons
            End Get
        End Property

        Public ReadOnly Property Numero_ConsumicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Consumicion
            End Get
        End Property

        Public ReadOnly Property Codigo_GuardarropaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Guardarropa
            End Get
        End Property

        Public ReadOnly Property Numero_PerchaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Percha
            End Get
        End Property

        Public ReadOnly Property Tipo_BonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Bono
            End Get
        End Property

        Public ReadOnly Property Numero_BonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Bono
            End Get
        End Property

        Public ReadOnly Property Numero_Elemento_BonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Elemento_Bono
            End Get
        End Property

        Public ReadOnly Property Producto_ServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto_Servicio
            End Get
        End Property

        Public ReadOnly Property Tipo_RecargaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Recarga
            End Get
        End Property

        Public ReadOnly Property Recarga_HistTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecarga_HistTerm
            End Get
        End Property

        Public ReadOnly Property Recarga_HistNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecarga_HistNum
            End Get
        End Property

        Public ReadOnly Property TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyC
            End Get
        End Property

        Public ReadOnly Property TyCD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCD1
            End Get
        End Property

        Public ReadOnly Property TyCNombre_D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCNombre_D1
            End Get
        End Property

        Public ReadOnly Property TyCDescripcion_D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCDescripcion_D1
            End Get
        End Property

        Public ReadOnly Property TyCD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCD2
            End Get
        End Property

        Public ReadOnly Property TyCNombre_D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCNombre_D2
            End Get
        End Property

        Public ReadOnly Property TyCDescripcion_D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCDescripcion_D2
            End Get
        End Property

        Public ReadOnly Property TyCD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCD3
            End Get
        End Property

        Public ReadOnly Property TyCNombre_D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCNombre_D3
            End Get
        End Property

        Public ReadOnly Property TyCDescripcion_D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyCDescripcion_D3
            End Get
        End Property

        Public ReadOnly Property RebajasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRebajas
            End Get
        End Property

        Public ReadOnly Property TemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada
            End Get
        End Property

        Public ReadOnly Property Temporada_ActivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada_Activa
            End Get
        End Property

        Public ReadOnly Property Balanza_FicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalanza_Fichero
            End Get
        End Property

        Public ReadOnly Property Obligatoriedad_MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatoriedad_Menu
            End Get
        End Property

        Public ReadOnly Property Num_Transaccion_BalanzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Transaccion_Balanza
            End Get
        End Property

        Public ReadOnly Property GUID_ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_Item
            End Get
        End Property

        Public ReadOnly Property GUID_DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_Descuento
            End Get
        End Property

        Public ReadOnly Property Terminal_Destino_SeparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Destino_Separacion
            End Get
        End Property

        Public ReadOnly Property Motivo_InvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo_Invitacion
            End Get
        End Property

        Public ReadOnly Property Linea_AparcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Aparcada
            End Get
        End Property

        Public ReadOnly Property Es_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Proporcion
            End Get
        End Property

        Public ReadOnly Property TextoOfertaEnDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextoOfertaEnDescripcion
            End Get
        End Property

        Public ReadOnly Property VendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVending
            End Get
        End Property

        Public ReadOnly Property JalsavelndaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJalsavelnda
            End Get
        End Property

        Public ReadOnly Property Peso_AproximadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeso_Aproximado
            End Get
        End Property

        Public ReadOnly Property WeblinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeblink
            End Get
        End Property

        Public ReadOnly Property SubmesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmesa
            End Get
        End Property

        Public ReadOnly Property EmpleadoQueEfectuaLaInvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoQueEfectuaLaInvitacion
            End Get
        End Property

        Public ReadOnly Property LinMenuSupSeparadosAutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinMenuSupSeparadosAuto
            End Get
        End Property

        Public ReadOnly Property LoyaltyIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoyaltyId
            End Get
        End Property

        Public ReadOnly Property RegimenIvaForzadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimenIvaForzado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comandas_LineasRow
            Get
                Return CType(Me.Rows(index),Comandas_LineasRow)
            End Get
        End Property

        Public Event Comandas_LineasRowChanging As Comandas_LineasRowChangeEventHandler

        Public Event Comandas_LineasRowChanged As Comandas_LineasRowChangeEventHandler

        Public Event Comandas_LineasRowDeleting As Comandas_LineasRowChangeEventHandler

        Public Event Comandas_LineasRowDeleted As Comandas_LineasRowChangeEventHandler

        Public Overloads Sub AddComandas_LineasRow(ByVal row As Comandas_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewComandas_LineasRow() As Comandas_LineasRow
            Return CType(Me.NewRow,Comandas_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comandas_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comandas_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comandas_LineasRowChanged(Me, New Comandas_LineasRowChangeEvent(CType(e.Row,Comandas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comandas_LineasRowChanging(Me, New Comandas_LineasRowChangeEvent(CType(e.Row,Comandas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comandas_LineasRowDeleted(Me, New Comandas_LineasRowChangeEvent(CType(e.Row,Comandas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comandas_LineasRowDeleting(Me, New Comandas_LineasRowChangeEvent(CType(e.Row,Comandas_LineasRow), e.Action))
        End Sub

        Public Sub RemoveComandas_LineasRow(ByVal row As Comandas_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comandas_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableComandas_Lineas As Comandas_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandas_Lineas = CType(Me.Table,Comandas_LineasDataTable)
        End Sub

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Numero_ReferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Referencia' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Suplemento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.SuplementoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.SuplementoColumn) = value
            End Set
        End Property

        Public Property Total_Sin_Dto_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Total_Sin_Dto_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Sin_Dto_Linea' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Total_Sin_Dto_LineaColumn) = value
            End Set
        End Property

        Public Property Dto1_Pct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dto1_PctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_Pct' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dto1_PctColumn) = value
            End Set
        End Property

        Public Property Dto2_Pct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dto2_PctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2_Pct' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dto2_PctColumn) = value
            End Set
        End Property

        Public Property Dto1_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dto1_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_Importe' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dto1_ImporteColumn) = value
            End Set
        End Property

        Public Property Dto2_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dto2_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2_Importe' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dto2_ImporteColumn) = value
            End Set
        End Property

        Public Property Dto1_De_Pct() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dto1_De_PctColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_De_Pct' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dto1_De_PctColumn) = value
            End Set
        End Property

        Public Property Total_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Total_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Linea' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Total_LineaColumn) = value
            End Set
        End Property

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.DepartamentoColumn) = value
            End Set
        End Property

        Public Property Departamento_Principal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Departamento_PrincipalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Principal' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Departamento_PrincipalColumn) = value
            End Set
        End Property

        Public Property Descripcion_Modificada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Descripcion_ModificadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Modificada' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Descripcion_ModificadaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Ticket() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Descripcion_TicketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ticket' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Descripcion_TicketColumn) = value
            End Set
        End Property

        Public Property Descripcion_Display() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Descripcion_DisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Display' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Descripcion_DisplayColumn) = value
            End Set
        End Property

        Public Property Descripcion_Cocina() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Descripcion_CocinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Cocina' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Descripcion_CocinaColumn) = value
            End Set
        End Property

        Public Property Codigo_IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Codigo_IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_IVA' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Codigo_IVAColumn) = value
            End Set
        End Property

        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.IVAColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.EmpleadoColumn) = value
            End Set
        End Property

        Public Property Hora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.HoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.HoraColumn) = value
            End Set
        End Property

        Public Property Invitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.InvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitacion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.InvitacionColumn) = value
            End Set
        End Property

        Public Property Linea_Apertura_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Linea_Apertura_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Apertura_Auto' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Linea_Apertura_AutoColumn) = value
            End Set
        End Property

        Public Property Linea_Pax_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Linea_Pax_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Pax_Auto' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Linea_Pax_AutoColumn) = value
            End Set
        End Property

        Public Property Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.PersonalColumn) = value
            End Set
        End Property

        Public Property Regalo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.RegaloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Regalo' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.RegaloColumn) = value
            End Set
        End Property

        Public Property Hora_Feliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Hora_FelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Feliz' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Hora_FelizColumn) = value
            End Set
        End Property

        Public Property Precio_Manual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Precio_ManualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Manual' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Precio_ManualColumn) = value
            End Set
        End Property

        Public Property Dto1_Manual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dto1_ManualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_Manual' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dto1_ManualColumn) = value
            End Set
        End Property

        Public Property Dos_Por_Uno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dos_Por_UnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dos_Por_Uno' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dos_Por_UnoColumn) = value
            End Set
        End Property

        Public Property Entrada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.EntradaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrada' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.EntradaColumn) = value
            End Set
        End Property

        Public Property No_Imprimir_Ticket_Si_Valor_Cero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.No_Imprimir_Ticket_Si_Valor_CeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Imprimir_Ticket_Si_Valor_Cero' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.No_Imprimir_Ticket_Si_Valor_CeroColumn) = value
            End Set
        End Property

        Public Property Precio_Modificable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Precio_ModificableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Modificable' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Precio_ModificableColumn) = value
            End Set
        End Property

        Public Property Confir_Peso_Importe() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Confir_Peso_ImporteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Confir_Peso_Importe' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Confir_Peso_ImporteColumn) = value
            End Set
        End Property

        Public Property No_Avisar_Si_Precio_O_Unid_Cero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.No_Avisar_Si_Precio_O_Unid_CeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Avisar_Si_Precio_O_Unid_Cero' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.No_Avisar_Si_Precio_O_Unid_CeroColumn) = value
            End Set
        End Property

        Public Property Precio_Teorico_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Precio_Teorico_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Teorico_Venta' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Precio_Teorico_VentaColumn) = value
            End Set
        End Property

        Public Property Precio_Sin_Invita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Precio_Sin_InvitaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Sin_Invita' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Precio_Sin_InvitaColumn) = value
            End Set
        End Property

        Public Property Suplemento_Sin_Invita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Suplemento_Sin_InvitaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento_Sin_Invita' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Suplemento_Sin_InvitaColumn) = value
            End Set
        End Property

        Public Property Dto1_Pct_Sin_Invita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dto1_Pct_Sin_InvitaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_Pct_Sin_Invita' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dto1_Pct_Sin_InvitaColumn) = value
            End Set
        End Property

        Public Property Dto1_Importe_Sin_Invita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dto1_Importe_Sin_InvitaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_Importe_Sin_Invita' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dto1_Importe_Sin_InvitaColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.PMCColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.UPCColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Descripcion_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Base' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Descripcion_BaseColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Departamento_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Departamento_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Aux_Combinado' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Departamento_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Departamento_Principal_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Departamento_Principal_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Principal_Aux_Combinado' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Departamento_Principal_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Precio_Teor_Base_Comb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Precio_Teor_Base_CombColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Teor_Base_Comb' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Precio_Teor_Base_CombColumn) = value
            End Set
        End Property

        Public Property Precio_Teor_Aux_Comb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Precio_Teor_Aux_CombColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Teor_Aux_Comb' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Precio_Teor_Aux_CombColumn) = value
            End Set
        End Property

        Public Property PMC_Base_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.PMC_Base_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Base_Combinado' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.PMC_Base_CombinadoColumn) = value
            End Set
        End Property

        Public Property UPC_Base_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.UPC_Base_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC_Base_Combinado' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.UPC_Base_CombinadoColumn) = value
            End Set
        End Property

        Public Property PMC_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.PMC_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Aux_Combinado' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.PMC_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property UPC_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.UPC_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC_Aux_Combinado' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.UPC_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Numero_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Numero_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Proporcion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Numero_ProporcionColumn) = value
            End Set
        End Property

        Public Property Uds_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Uds_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Proporcion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Uds_ProporcionColumn) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.PLU_Descontar_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.PLU_Descontar_ProporcionColumn) = value
            End Set
        End Property

        Public Property Tipo_Venta1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_Venta1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Venta1' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_Venta1Column) = value
            End Set
        End Property

        Public Property Tipo_Venta2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_Venta2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Venta2' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_Venta2Column) = value
            End Set
        End Property

        Public Property Tipo_Venta3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_Venta3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Venta3' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_Venta3Column) = value
            End Set
        End Property

        Public Property Tipo_Agrupacion_General() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_Agrupacion_GeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion_General' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_Agrupacion_GeneralColumn) = value
            End Set
        End Property

        Public Property Imp_Aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Imp_AuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aux' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Imp_AuxColumn) = value
            End Set
        End Property

        Public Property Nivel_Impresion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Nivel_ImpresionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel_Impresion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Nivel_ImpresionColumn) = value
            End Set
        End Property

        Public Property Uds_Impre_Cocina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Uds_Impre_CocinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Impre_Cocina' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Uds_Impre_CocinaColumn) = value
            End Set
        End Property

        Public Property Tipo_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Desglose' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_DesgloseColumn) = value
            End Set
        End Property

        Public Property Codigo_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Codigo_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Desglose' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Codigo_DesgloseColumn) = value
            End Set
        End Property

        Public Property Codigo_Desglose_Mitad2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Codigo_Desglose_Mitad2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Desglose_Mitad2' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Codigo_Desglose_Mitad2Column) = value
            End Set
        End Property

        Public Property PLU_Mitad2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.PLU_Mitad2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Mitad2' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.PLU_Mitad2Column) = value
            End Set
        End Property

        Public Property Mitad_Base_Comun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Mitad_Base_ComunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mitad_Base_Comun' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Mitad_Base_ComunColumn) = value
            End Set
        End Property

        Public Property Puntos_PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Puntos_PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_PLU' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Puntos_PLUColumn) = value
            End Set
        End Property

        Public Property Puntos_Por_x_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Puntos_Por_x_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Por_x_Importe' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Puntos_Por_x_ImporteColumn) = value
            End Set
        End Property

        Public Property Puntos_Regalar_x_Puntos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Puntos_Regalar_x_PuntosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Regalar_x_Puntos' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Puntos_Regalar_x_PuntosColumn) = value
            End Set
        End Property

        Public Property Total_Puntos_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Total_Puntos_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Puntos_Linea' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Total_Puntos_LineaColumn) = value
            End Set
        End Property

        Public Property Puntos_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Puntos_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Regalo' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Puntos_RegaloColumn) = value
            End Set
        End Property

        Public Property Puntos_Regalo_Suplemento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Puntos_Regalo_SuplementoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Regalo_Suplemento' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Puntos_Regalo_SuplementoColumn) = value
            End Set
        End Property

        Public Property Total_Puntos_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Total_Puntos_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Puntos_Regalo' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Total_Puntos_RegaloColumn) = value
            End Set
        End Property

        Public Property Listada_Slip() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Listada_SlipColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Listada_Slip' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Listada_SlipColumn) = value
            End Set
        End Property

        Public Property Comprobante_Emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Comprobante_EmitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comprobante_Emitido' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Comprobante_EmitidoColumn) = value
            End Set
        End Property

        Public Property Creada_Handy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Creada_HandyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Creada_Handy' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Creada_HandyColumn) = value
            End Set
        End Property

        Public Property VieneDeLaDivision() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.VieneDeLaDivisionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VieneDeLaDivision' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.VieneDeLaDivisionColumn) = value
            End Set
        End Property

        Public Property VieneDeLaSeparacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.VieneDeLaSeparacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VieneDeLaSeparacion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.VieneDeLaSeparacionColumn) = value
            End Set
        End Property

        Public Property Rectificada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.RectificadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rectificada' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.RectificadaColumn) = value
            End Set
        End Property

        Public Property Tipo_Vip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_VipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Vip' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_VipColumn) = value
            End Set
        End Property

        Public Property Linea_Oferta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Linea_OfertaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Oferta' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Linea_OfertaColumn) = value
            End Set
        End Property

        Public Property Tipo_Oferta_Tda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_Oferta_TdaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Oferta_Tda' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_Oferta_TdaColumn) = value
            End Set
        End Property

        Public Property Tipo_Oferta_Tda_Aplicada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_Oferta_Tda_AplicadaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Oferta_Tda_Aplicada' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_Oferta_Tda_AplicadaColumn) = value
            End Set
        End Property

        Public Property Tipo_Articulo_Oferta_Tda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_Articulo_Oferta_TdaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Articulo_Oferta_Tda' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_Articulo_Oferta_TdaColumn) = value
            End Set
        End Property

        Public Property Descrip_Oferta_Tda() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Descrip_Oferta_TdaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descrip_Oferta_Tda' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Descrip_Oferta_TdaColumn) = value
            End Set
        End Property

        Public Property Precio_Sin_Oferta_Tda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Precio_Sin_Oferta_TdaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Sin_Oferta_Tda' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Precio_Sin_Oferta_TdaColumn) = value
            End Set
        End Property

        Public Property Dto1_Pct_Sin_Oferta_Tda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dto1_Pct_Sin_Oferta_TdaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_Pct_Sin_Oferta_Tda' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dto1_Pct_Sin_Oferta_TdaColumn) = value
            End Set
        End Property

        Public Property Dto1_Importe_Sin_Oferta_Tda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dto1_Importe_Sin_Oferta_TdaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_Importe_Sin_Oferta_Tda' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dto1_Importe_Sin_Oferta_TdaColumn) = value
            End Set
        End Property

        Public Property Dto1_De_Pct_Sin_Oferta_Tda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Dto1_De_Pct_Sin_Oferta_TdaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_De_Pct_Sin_Oferta_Tda' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Dto1_De_Pct_Sin_Oferta_TdaColumn) = value
            End Set
        End Property

        Public Property PLU_Oferta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.PLU_OfertaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Oferta' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.PLU_OfertaColumn) = value
            End Set
        End Property

        Public Property Encargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.EncargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Encargo' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.EncargoColumn) = value
            End Set
        End Property

        Public Property Articulo_De_Peso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Articulo_De_PesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_De_Peso' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Articulo_De_PesoColumn) = value
            End Set
        End Property

        Public Property Tara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tara' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TaraColumn) = value
            End Set
        End Property

        Public Property Tara_Predefinida() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tara_PredefinidaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tara_Predefinida' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tara_PredefinidaColumn) = value
            End Set
        End Property

        Public Property RelacionesPublicas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.RelacionesPublicasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelacionesPublicas' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.RelacionesPublicasColumn) = value
            End Set
        End Property

        Public Property Consumicion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.ConsumicionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consumicion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.ConsumicionColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Cons() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_Precio_ConsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Cons' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_Precio_ConsColumn) = value
            End Set
        End Property

        Public Property Numero_Consumicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Numero_ConsumicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Consumicion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Numero_ConsumicionColumn) = value
            End Set
        End Property

        Public Property Codigo_Guardarropa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Codigo_GuardarropaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Guardarropa' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Codigo_GuardarropaColumn) = value
            End Set
        End Property

        Public Property Numero_Percha() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Numero_PerchaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Percha' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Numero_PerchaColumn) = value
            End Set
        End Property

        Public Property Tipo_Bono() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_BonoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Bono' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_BonoColumn) = value
            End Set
        End Property

        Public Property Numero_Bono() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Numero_BonoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Bono' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Numero_BonoColumn) = value
            End Set
        End Property

        Public Property Numero_Elemento_Bono() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Numero_Elemento_BonoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Elemento_Bono' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Numero_Elemento_BonoColumn) = value
            End Set
        End Property

        Public Property Producto_Servicio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Producto_ServicioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Producto_Servicio' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Producto_ServicioColumn) = value
            End Set
        End Property

        Public Property Tipo_Recarga() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Tipo_RecargaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Recarga' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Tipo_RecargaColumn) = value
            End Set
        End Property

        Public Property Recarga_HistTerm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Recarga_HistTermColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recarga_HistTerm' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Recarga_HistTermColumn) = value
            End Set
        End Property

        Public Property Recarga_HistNum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Recarga_HistNumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recarga_HistNum' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Recarga_HistNumColumn) = value
            End Set
        End Property

        Public Property TyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyC' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TyCColumn) = value
            End Set
        End Property

        Public Property TyCD1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TyCD1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCD1' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TyCD1Column) = value
            End Set
        End Property

        Public Property TyCNombre_D1() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TyCNombre_D1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCNombre_D1' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TyCNombre_D1Column) = value
            End Set
        End Property

        Public Property TyCDescripcion_D1() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TyCDescripcion_D1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCDescripcion_D1' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TyCDescripcion_D1Column) = value
            End Set
        End Property

        Public Property TyCD2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TyCD2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCD2' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TyCD2Column) = value
            End Set
        End Property

        Public Property TyCNombre_D2() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TyCNombre_D2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCNombre_D2' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TyCNombre_D2Column) = value
            End Set
        End Property

        Public Property TyCDescripcion_D2() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TyCDescripcion_D2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCDescripcion_D2' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TyCDescripcion_D2Column) = value
            End Set
        End Property

        Public Property TyCD3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TyCD3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCD3' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TyCD3Column) = value
            End Set
        End Property

        Public Property TyCNombre_D3() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TyCNombre_D3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCNombre_D3' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TyCNombre_D3Column) = value
            End Set
        End Property

        Public Property TyCDescripcion_D3() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TyCDescripcion_D3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyCDescripcion_D3' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TyCDescripcion_D3Column) = value
            End Set
        End Property

        Public Property Rebajas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.RebajasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rebajas' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.RebajasColumn) = value
            End Set
        End Property

        Public Property Temporada() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TemporadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temporada' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TemporadaColumn) = value
            End Set
        End Property

        Public Property Temporada_Activa() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Temporada_ActivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temporada_Activa' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Temporada_ActivaColumn) = value
            End Set
        End Property

        Public Property Balanza_Fichero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Balanza_FicheroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balanza_Fichero' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Balanza_FicheroColumn) = value
            End Set
        End Property

        Public Property Obligatoriedad_Menu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Obligatoriedad_MenuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obligatoriedad_Menu' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Obligatoriedad_MenuColumn) = value
            End Set
        End Property

        Public Property Num_Transaccion_Balanza() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Num_Transaccion_BalanzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Transaccion_Balanza' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Num_Transaccion_BalanzaColumn) = value
            End Set
        End Property

        Public Property GUID_Item() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.GUID_ItemColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID_Item' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.GUID_ItemColumn) = value
            End Set
        End Property

        Public Property GUID_Descuento() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.GUID_DescuentoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID_Descuento' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.GUID_DescuentoColumn) = value
            End Set
        End Property

        Public Property Terminal_Destino_Separacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Terminal_Destino_SeparacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Destino_Separacion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Terminal_Destino_SeparacionColumn) = value
            End Set
        End Property

        Public Property Motivo_Invitacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Motivo_InvitacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo_Invitacion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Motivo_InvitacionColumn) = value
            End Set
        End Property

        Public Property Linea_Aparcada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Linea_AparcadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Aparcada' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Linea_AparcadaColumn) = value
            End Set
        End Property

        Public Property Es_Proporcion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Es_ProporcionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Proporcion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Es_ProporcionColumn) = value
            End Set
        End Property

        Public Property TextoOfertaEnDescripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.TextoOfertaEnDescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextoOfertaEnDescripcion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.TextoOfertaEnDescripcionColumn) = value
            End Set
        End Property

        Public Property Vending() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.VendingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vending' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.VendingColumn) = value
            End Set
        End Property

        Public Property Jalsavelnda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.JalsavelndaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jalsavelnda' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.JalsavelndaColumn) = value
            End Set
        End Property

        Public Property Peso_Aproximado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.Peso_AproximadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peso_Aproximado' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.Peso_AproximadoColumn) = value
            End Set
        End Property

        Public Property Weblink() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.WeblinkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weblink' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.WeblinkColumn) = value
            End Set
        End Property

        Public Property Submesa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.SubmesaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Submesa' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.SubmesaColumn) = value
            End Set
        End Property

        Public Property EmpleadoQueEfectuaLaInvitacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.EmpleadoQueEfectuaLaInvitacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpleadoQueEfectuaLaInvitacion' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.EmpleadoQueEfectuaLaInvitacionColumn) = value
            End Set
        End Property

        Public Property LinMenuSupSeparadosAuto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.LinMenuSupSeparadosAutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinMenuSupSeparadosAuto' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.LinMenuSupSeparadosAutoColumn) = value
            End Set
        End Property

        Public Property LoyaltyId() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.LoyaltyIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoyaltyId' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.LoyaltyIdColumn) = value
            End Set
        End Property

        Public Property RegimenIvaForzado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Lineas.RegimenIvaForzadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegimenIvaForzado' in table 'Comandas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Lineas.RegimenIvaForzadoColumn) = value
            End Set
        End Property
    End Class

    Public Class Comandas_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comandas_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comandas_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comandas_LineasRow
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

    Partial Public Class SD_ComandasDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "SD_Comandas"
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

        Public ReadOnly Property Numero_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Comanda
            End Get
        End Property

        Public ReadOnly Property Codigo_RepartidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Repartidor
            End Get
        End Property

        Public ReadOnly Property Nombre_RepartidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Repartidor
            End Get
        End Property

        Public ReadOnly Property Codigo_Cliente_SDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente_SD
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property Codigo_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Zona
            End Get
        End Property

        Public ReadOnly Property Nombre_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Zona
            End Get
        End Property

        Public ReadOnly Property Hora_AperturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Apertura
            End Get
        End Property

        Public ReadOnly Property Direccion_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Entrega
            End Get
        End Property

        Public ReadOnly Property Numero_Puerta_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Puerta_Entrega
            End Get
        End Property

        Public ReadOnly Property Tel_Fijo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo_Cliente
            End Get
        End Property

        Public ReadOnly Property Tel_Movil_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil_Cliente
            End Get
        End Property

        Public ReadOnly Property IdWeblinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdWeblink
            End Get
        End Property

        Public ReadOnly Property IdMarketplaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMarketplace
            End Get
        End Property

        Public ReadOnly Property HoraPreparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraPreparacion
            End Get
        End Property

        Public ReadOnly Property HoraEjecucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraEjecucion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SD_ComandasRow
            Get
                Return CType(Me.Rows(index),SD_ComandasRow)
            End Get
        End Property

        Public Event SD_ComandasRowChanging As SD_ComandasRowChangeEventHandler

        Public Event SD_ComandasRowChanged As SD_ComandasRowChangeEventHandler
    End Class

    Partial Public Class SD_ComandasRow
        Inherits Global.System.Data.DataRow

        Private tableSD_Comandas As SD_ComandasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSD_Comandas = CType(Me.Table,SD_ComandasDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.TerminalColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente_SD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.Codigo_Cliente_SDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente_SD' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.Codigo_Cliente_SDColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Codigo_Zona() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.Codigo_ZonaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Zona' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.Codigo_ZonaColumn) = value
            End Set
        End Property

        Public Property Hora_Apertura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.Hora_AperturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Apertura' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.Hora_AperturaColumn) = value
            End Set
        End Property

        Public Property Direccion_Entrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.Direccion_EntregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Entrega' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.Direccion_EntregaColumn) = value
            End Set
        End Property

        Public Property Numero_Puerta_Entrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.Numero_Puerta_EntregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Puerta_Entrega' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.Numero_Puerta_EntregaColumn) = value
            End Set
        End Property

        Public Property Tel_Fijo_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.Tel_Fijo_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo_Cliente' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.Tel_Fijo_ClienteColumn) = value
            End Set
        End Property

        Public Property Tel_Movil_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.Tel_Movil_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil_Cliente' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.Tel_Movil_ClienteColumn) = value
            End Set
        End Property

        Public Property IdWeblink() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.IdWeblinkColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdWeblink' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.IdWeblinkColumn) = value
            End Set
        End Property

        Public Property IdMarketplace() As String
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.IdMarketplaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdMarketplace' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.IdMarketplaceColumn) = value
            End Set
        End Property

        Public Property HoraPreparacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.HoraPreparacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraPreparacion' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.HoraPreparacionColumn) = value
            End Set
        End Property

        Public Property HoraEjecucion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSD_Comandas.HoraEjecucionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraEjecucion' in table 'SD_Comandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSD_Comandas.HoraEjecucionColumn) = value
            End Set
        End Property
    End Class

    Public Class SD_ComandasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SD_ComandasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SD_ComandasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SD_ComandasRow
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

    Partial Public Class Comandas_SuplementosDataTable

        Private columnTipo As Global.System.Data.DataColumn

        Private columnSalon_Barra As Global.System.Data.DataColumn

        Private columnNumero_Referencia As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea_Comandas As Global.System.Data.DataColumn

        Private columnTipo_Desglose As Global.System.Data.DataColumn

        Private columnLinea_Desglose As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnTotal_Linea As Global.System.Data.DataColumn

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnDepartamento_Principal As Global.System.Data.DataColumn

        Private columnDescripcion_Modificada As Global.System.Data.DataColumn

        Private columnDescripcion_Ticket As Global.System.Data.DataColumn

        Private columnDescripcion_Display As Global.System.Data.DataColumn

        Private columnDescripcion_Cocina As Global.System.Data.DataColumn

        Private columnCodigo_IVA As Global.System.Data.DataColumn

        Private columnIVA As Global.System.Data.DataColumn

        Private columnInvitacion As Global.System.Data.DataColumn

        Private columnPersonal As Global.System.Data.DataColumn

        Private columnRegalo As Global.System.Data.DataColumn

        Private columnPrecio_Teorico_Venta As Global.System.Data.DataColumn

        Private columnPrecio_Sin_Invita As Global.System.Data.DataColumn

        Private columnPMC As Global.System.Data.DataColumn

        Private columnUPC As Global.System.Data.DataColumn

        Private columnNumero_Proporcion As Global.System.Data.DataColumn

        Private columnUds_Proporcion As Global.System.Data.DataColumn

        Private columnPLU_Descontar_Proporcion As Global.System.Data.DataColumn

        Private columnImp_Aux As Global.System.Data.DataColumn

        Private columnNivel_Impresion As Global.System.Data.DataColumn

        Private columnUds_Impre_Cocina As Global.System.Data.DataColumn

        Private columnSuplemento_De_Menu As Global.System.Data.DataColumn

        Private columnPuntos_Regalo As Global.System.Data.DataColumn

        Private columnTipo_Vip As Global.System.Data.DataColumn

        Private columnGUID_Item As Global.System.Data.DataColumn

        Private columnEs_Proporcion As Global.System.Data.DataColumn

        Private columnComprobante_Emitido As Global.System.Data.DataColumn

        Private columnLinea_Aparcada As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comandas_Suplementos"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Linea_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comandas
            End Get
        End Property

        Public ReadOnly Property Tipo_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Desglose
            End Get
        End Property

        Public ReadOnly Property Linea_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Desglose
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Total_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Linea
            End Get
        End Property

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property Departamento_PrincipalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Principal
            End Get
        End Property

        Public ReadOnly Property Descripcion_ModificadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Modificada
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

        Public ReadOnly Property Codigo_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_IVA
            End Get
        End Property

        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property

        Public ReadOnly Property InvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacion
            End Get
        End Property

        Public ReadOnly Property PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal
            End Get
        End Property

        Public ReadOnly Property RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegalo
            End Get
        End Property

        Public ReadOnly Property Precio_Teorico_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Teorico_Venta
            End Get
        End Property

        Public ReadOnly Property Precio_Sin_InvitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Sin_Invita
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

        Public ReadOnly Property Numero_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Proporcion
            End Get
        End Property

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comandas_SuplementosRowChanging(Me, New Comandas_SuplementosRowChangeEvent(CType(e.Row,Comandas_SuplementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comandas_SuplementosRowDeleted(Me, New Comandas_SuplementosRowChangeEvent(CType(e.Row,Comandas_SuplementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comandas_SuplementosRowDeleting(Me, New Comandas_SuplementosRowChangeEvent(CType(e.Row,Comandas_SuplementosRow), e.Action))
        End Sub

        Public Sub RemoveComandas_SuplementosRow(ByVal row As Comandas_SuplementosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comandas_SuplementosRow
        Inherits Global.System.Data.DataRow

        Private tableComandas_Suplementos As Comandas_SuplementosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandas_Suplementos = CType(Me.Table,Comandas_SuplementosDataTable)
        End Sub

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Numero_ReferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Referencia' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea_Comandas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Linea_ComandasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comandas' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Linea_ComandasColumn) = value
            End Set
        End Property

        Public Property Tipo_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Tipo_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Desglose' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Tipo_DesgloseColumn) = value
            End Set
        End Property

        Public Property Linea_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Linea_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Desglose' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Linea_DesgloseColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.LineaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.PrecioColumn) = value
            End Set
        End Property

        Public Property Total_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Total_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Linea' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Total_LineaColumn) = value
            End Set
        End Property

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.DepartamentoColumn) = value
            End Set
        End Property

        Public Property Departamento_Principal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Departamento_PrincipalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Principal' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Departamento_PrincipalColumn) = value
            End Set
        End Property

        Public Property Descripcion_Modificada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Descripcion_ModificadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Modificada' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Descripcion_ModificadaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Ticket() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Descripcion_TicketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ticket' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Descripcion_TicketColumn) = value
            End Set
        End Property

        Public Property Descripcion_Display() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Descripcion_DisplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Display' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Descripcion_DisplayColumn) = value
            End Set
        End Property

        Public Property Descripcion_Cocina() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Descripcion_CocinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Cocina' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Descripcion_CocinaColumn) = value
            End Set
        End Property

        Public Property Codigo_IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Codigo_IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_IVA' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Codigo_IVAColumn) = value
            End Set
        End Property

        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.IVAColumn) = value
            End Set
        End Property

        Public Property Invitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.InvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitacion' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.InvitacionColumn) = value
            End Set
        End Property

        Public Property Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.PersonalColumn) = value
            End Set
        End Property

        Public Property Regalo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.RegaloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Regalo' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.RegaloColumn) = value
            End Set
        End Property

        Public Property Precio_Teorico_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Precio_Teorico_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Teorico_Venta' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Precio_Teorico_VentaColumn) = value
            End Set
        End Property

        Public Property Precio_Sin_Invita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Precio_Sin_InvitaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Sin_Invita' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Precio_Sin_InvitaColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.PMCColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.UPCColumn) = value
            End Set
        End Property

        Public Property Numero_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Numero_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Proporcion' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Numero_ProporcionColumn) = value
            End Set
        End Property

        Public Property Uds_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Uds_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Proporcion' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Uds_ProporcionColumn) = value
            End Set
        End Property

        Public Property PLU_Descontar_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.PLU_Descontar_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Descontar_Proporcion' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.PLU_Descontar_ProporcionColumn) = value
            End Set
        End Property

        Public Property Imp_Aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Imp_AuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aux' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Imp_AuxColumn) = value
            End Set
        End Property

        Public Property Nivel_Impresion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Nivel_ImpresionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel_Impresion' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Nivel_ImpresionColumn) = value
            End Set
        End Property

        Public Property Uds_Impre_Cocina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Uds_Impre_CocinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Impre_Cocina' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Uds_Impre_CocinaColumn) = value
            End Set
        End Property

        Public Property Suplemento_De_Menu() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Suplemento_De_MenuColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento_De_Menu' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Suplemento_De_MenuColumn) = value
            End Set
        End Property

        Public Property Puntos_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Puntos_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Regalo' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Puntos_RegaloColumn) = value
            End Set
        End Property

        Public Property Tipo_Vip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Tipo_VipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Vip' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Tipo_VipColumn) = value
            End Set
        End Property

        Public Property GUID_Item() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.GUID_ItemColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID_Item' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.GUID_ItemColumn) = value
            End Set
        End Property

        Public Property Es_Proporcion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Es_ProporcionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Proporcion' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Es_ProporcionColumn) = value
            End Set
        End Property

        Public Property Comprobante_Emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Comprobante_EmitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comprobante_Emitido' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Comprobante_EmitidoColumn) = value
            End Set
        End Property

        Public Property Linea_Aparcada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Suplementos.Linea_AparcadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Aparcada' in table 'Comandas_Suplementos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Suplementos.Linea_AparcadaColumn) = value
            End Set
        End Property
    End Class

    Public Class Comandas_SuplementosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comandas_SuplementosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comandas_SuplementosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comandas_SuplementosRow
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

    Partial Public Class Comandas_CabeceraDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "Comandas_Cabecera"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property Hora_AperturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Apertura
            End Get
        End Property

        Public ReadOnly Property Empleado_AperturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Apertura
            End Get
        End Property

        Public ReadOnly Property Empleado_UltimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Ultimo
            End Get
        End Property

        Public ReadOnly Property RepartidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepartidor
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Codigo_Cliente_SDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente_SD
            End Get
        End Property

        Public ReadOnly Property Codigo_Cliente_JalterixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente_Jalterix
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property SubClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCliente
            End Get
        End Property

        Public ReadOnly Property Nombre_SubClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_SubCliente
            End Get
        End Property

        Public ReadOnly Property Codigo_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Zona
            End Get
        End Property

        Public ReadOnly Property Codigo_Calle_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Calle_Entrega
            End Get
        End Property

        Public ReadOnly Property Direccion_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Entrega
            End Get
        End Property

        Public ReadOnly Property Numero_Puerta_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Puerta_Entrega
            End Get
        End Property

        Public ReadOnly Property Tel_Fijo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo_Cliente
            End Get
        End Property

        Public ReadOnly Property Tel_Movil_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil_Cliente
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property Referencia_Tickets_AparcadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia_Tickets_Aparcados
            End Get
        End Property

        Public ReadOnly Property Numero_Ticket_AparcadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ticket_Aparcado
            End Get
        End Property

        Public ReadOnly Property TabureteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaburete
            End Get
        End Property

        Public ReadOnly Property Comentario_Ticket_AparcadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Ticket_Aparcado
            End Get
        End Property

        Public ReadOnly Property Total_LineasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Lineas
            End Get
        End Property

        Public ReadOnly Property Recargo_PctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo_Pct
            End Get
        End Property

        Public ReadOnly Property Recargo_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo_Base
            End Get
        End Property

        Public ReadOnly Property Recargo_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo_Total
            End Get
        End Property

        Public ReadOnly Property Recargo_De_PctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo_De_Pct
            End Get
        End Property

        Public ReadOnly Property Dto_PctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Pct
            End Get
        End Property

        Public ReadOnly Property Dto_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Base
            End Get
        End Property

        Public ReadOnly Property Dto_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Total
            End Get
        End Property

        Public ReadOnly Property Dto_De_PctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_De_Pct
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        Public ReadOnly Property Importe_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA5
            End Get
        End Property

        Public ReadOnly Property Total_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Comanda
            End Get
        End Property

        Public ReadOnly Property PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropina
            End Get
        End Property

        Public ReadOnly Property Total_Con_PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Propina
            End Get
        End Property

        Public ReadOnly Property IVA_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Incluido
            End Get
        End Property

        Public ReadOnly Property Importe_EntregadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Entregado
            End Get
        End Property

        Public ReadOnly Property Num_Comanda_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Comanda_Cocina
            End Get
        End Property

        Public ReadOnly Property Puntos_ObtenidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Obtenidos
            End Get
        End Property

        Public ReadOnly Property Puntos_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Regalo
            End Get
        End Property

        Public ReadOnly Property Total_BultosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Bultos
            End Get
        End Property

        Public ReadOnly Property Tipo_SlipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Slip
            End Get
        End Property

        Public ReadOnly Property Numero_SlipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Slip
            End Get
        End Property

        Public ReadOnly Property Terminal_SlipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Slip
            End Get
        End Property

        Public ReadOnly Property Numero_Saltos_SlipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Saltos_Slip
            End Get
        End Property

        Public ReadOnly Property Comprobante_EmitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComprobante_Emitido
            End Get
        End Property

        Public ReadOnly Property PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal
            End Get
        End Property

        Public ReadOnly Property RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegalo
            End Get
        End Property

        Public ReadOnly Property Tipo_VipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Vip
            End Get
        End Property

        Public ReadOnly Property Nota_Cabecera1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Cabecera1
            End Get
        End Property

        Public ReadOnly Property Nota_Cabecera2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Cabecera2
            End Get
        End Property

        Public ReadOnly Property Nota_Cabecera3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Cabecera3
            End Get
        End Property

        Public ReadOnly Property LabwareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabware
            End Get
        End Property

        Public ReadOnly Property Codigo_Cliente_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente_Pago
            End Get
        End Property

        Public ReadOnly Property Inet_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInet_Ticket
            End Get
        End Property

        Public ReadOnly Property Inet_ClaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInet_Clave
            End Get
        End Property

        Public ReadOnly Property Inet_MinutosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInet_Minutos
            End Get
        End Property

        Public ReadOnly Property GUID_CabeceraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_Cabecera
            End Get
        End Property

        Public ReadOnly Property GUID_DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_Descuento
            End Get
        End Property

        Public ReadOnly Property GUID_RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_Recargo
            End Get
        End Property

        Public ReadOnly Property GUID_LocalizadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_Localizador
            End Get
        End Property

        Public ReadOnly Property Num_ImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Impresiones
            End Get
        End Property

        Public ReadOnly Property ImporteACobrarEnPuntos_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteACobrarEnPuntos_SDO
            End Get
        End Property

        Public ReadOnly Property SuTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuTurno
            End Get
        End Property

        Public ReadOnly Property JalsavelndaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJalsavelnda
            End Get
        End Property

        Public ReadOnly Property WeblinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeblink
            End Get
        End Property

        Public ReadOnly Property Inet_UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInet_Usuario
            End Get
        End Property

        Public ReadOnly Property QueHacerConDescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQueHacerConDescuento
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Comanda
            End Get
        End Property

        Public ReadOnly Property NumeroReferenciaAnulacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroReferenciaAnulaciones
            End Get
        End Property

        Public ReadOnly Property Tipo_Comanda_WeblinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Comanda_Weblink
            End Get
        End Property

        Public ReadOnly Property IdWeblinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdWeblink
            End Get
        End Property

        Public ReadOnly Property IdMarketplaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMarketplace
            End Get
        End Property

        Public ReadOnly Property MarketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarket
            End Get
        End Property

        Public ReadOnly Property HoraPreparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraPreparacion
            End Get
        End Property

        Public ReadOnly Property HoraEjecucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraEjecucion
            End Get
        End Property

        Public ReadOnly Property CP_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Cliente
            End Get
        End Property

        Public ReadOnly Property Poblacion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Cliente
            End Get
        End Property

        Public ReadOnly Property CIF_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIF_Cliente
            End Get
        End Property

        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property

        Public ReadOnly Property TipoDocumento_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento_Cliente
            End Get
        End Property

        Public ReadOnly Property Email_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Cliente
            End Get
        End Property

        Public ReadOnly Property CodigoInformativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoInformativo
            End Get
        End Property

        Public ReadOnly Property Provincia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Cliente
            End Get
        End Property

        Public ReadOnly Property Pais_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPais_Cliente
            End Get
        End Property

        Public ReadOnly Property PaisResidencia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaisResidencia_Cliente
            End Get
        End Property

        Public ReadOnly Property MarketNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketName
            End Get
        End Property

        Public ReadOnly Property Codigo_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_IVA1
            End Get
        End Property

        Public ReadOnly Property Codigo_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_IVA2
            End Get
        End Property

        Public ReadOnly Property Codigo_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_IVA3
            End Get
        End Property

        Public ReadOnly Property Codigo_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_IVA4
            End Get
        End Property

        Public ReadOnly Property Codigo_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_IVA5
            End Get
        End Property

        Public ReadOnly Property ComandaFacturada_WeblinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandaFacturada_Weblink
            End Get
        End Property

        Public ReadOnly Property LoyaltyClientIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoyaltyClientId
            End Get
        End Property

        Public ReadOnly Property LoyaltyDiscountsIdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoyaltyDiscountsIds
            End Get
        End Property

        Public ReadOnly Property Nombre_Fiscal_LargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal_Largo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comandas_CabeceraRow
            Get
                Return CType(Me.Rows(index),Comandas_CabeceraRow)
            End Get
        End Property

        Public Event Comandas_CabeceraRowChanging As Comandas_CabeceraRowChangeEventHandler

        Public Event Comandas_CabeceraRowChanged As Comandas_CabeceraRowChangeEventHandler

        Public Event Comandas_CabeceraRowDeleting As Comandas_CabeceraRowChangeEventHandler

        Public Event Comandas_CabeceraRowDeleted As Comandas_CabeceraRowChangeEventHandler

        Public Overloads Sub AddComandas_CabeceraRow(ByVal row As Comandas_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewComandas_CabeceraRow() As Comandas_CabeceraRow
            Return CType(Me.NewRow,Comandas_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comandas_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comandas_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comandas_CabeceraRowChanged(Me, New Comandas_CabeceraRowChangeEvent(CType(e.Row,Comandas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comandas_CabeceraRowChanging(Me, New Comandas_CabeceraRowChangeEvent(CType(e.Row,Comandas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comandas_CabeceraRowDeleted(Me, New Comandas_CabeceraRowChangeEvent(CType(e.Row,Comandas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comandas_CabeceraRowDeleting(Me, New Comandas_CabeceraRowChangeEvent(CType(e.Row,Comandas_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveComandas_CabeceraRow(ByVal row As Comandas_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comandas_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableComandas_Cabecera As Comandas_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandas_Cabecera = CType(Me.Table,Comandas_CabeceraDataTable)
        End Sub

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Numero_ReferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Referencia' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.FechaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.TurnoColumn) = value
            End Set
        End Property

        Public Property Hora_Apertura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Hora_AperturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Apertura' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Hora_AperturaColumn) = value
            End Set
        End Property

        Public Property Empleado_Apertura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Empleado_AperturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Apertura' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Empleado_AperturaColumn) = value
            End Set
        End Property

        Public Property Empleado_Ultimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Empleado_UltimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Ultimo' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Empleado_UltimoColumn) = value
            End Set
        End Property

        Public Property Repartidor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.RepartidorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repartidor' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.RepartidorColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.ComensalesColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente_SD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Codigo_Cliente_SDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente_SD' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Codigo_Cliente_SDColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente_Jalterix() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Codigo_Cliente_JalterixColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente_Jalterix' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Codigo_Cliente_JalterixColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property SubCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.SubClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubCliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.SubClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_SubCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Nombre_SubClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_SubCliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Nombre_SubClienteColumn) = value
            End Set
        End Property

        Public Property Codigo_Zona() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Codigo_ZonaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Zona' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Codigo_ZonaColumn) = value
            End Set
        End Property

        Public Property Codigo_Calle_Entrega() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Codigo_Calle_EntregaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Calle_Entrega' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Codigo_Calle_EntregaColumn) = value
            End Set
        End Property

        Public Property Direccion_Entrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Direccion_EntregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Entrega' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Direccion_EntregaColumn) = value
            End Set
        End Property

        Public Property Numero_Puerta_Entrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Numero_Puerta_EntregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Puerta_Entrega' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Numero_Puerta_EntregaColumn) = value
            End Set
        End Property

        Public Property Tel_Fijo_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Tel_Fijo_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Tel_Fijo_ClienteColumn) = value
            End Set
        End Property

        Public Property Tel_Movil_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Tel_Movil_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Tel_Movil_ClienteColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.MesaColumn) = value
            End Set
        End Property

        Public Property Referencia_Tickets_Aparcados() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Referencia_Tickets_AparcadosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referencia_Tickets_Aparcados' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Referencia_Tickets_AparcadosColumn) = value
            End Set
        End Property

        Public Property Numero_Ticket_Aparcado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Numero_Ticket_AparcadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ticket_Aparcado' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Numero_Ticket_AparcadoColumn) = value
            End Set
        End Property

        Public Property Taburete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.TabureteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taburete' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.TabureteColumn) = value
            End Set
        End Property

        Public Property Comentario_Ticket_Aparcado() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Comentario_Ticket_AparcadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Ticket_Aparcado' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Comentario_Ticket_AparcadoColumn) = value
            End Set
        End Property

        Public Property Total_Lineas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Total_LineasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Lineas' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Total_LineasColumn) = value
            End Set
        End Property

        Public Property Recargo_Pct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Recargo_PctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo_Pct' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Recargo_PctColumn) = value
            End Set
        End Property

        Public Property Recargo_Base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Recargo_BaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo_Base' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Recargo_BaseColumn) = value
            End Set
        End Property

        Public Property Recargo_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Recargo_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo_Total' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Recargo_TotalColumn) = value
            End Set
        End Property

        Public Property Recargo_De_Pct() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Recargo_De_PctColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo_De_Pct' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Recargo_De_PctColumn) = value
            End Set
        End Property

        Public Property Dto_Pct() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Dto_PctColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Pct' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Dto_PctColumn) = value
            End Set
        End Property

        Public Property Dto_Base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Dto_BaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Base' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Dto_BaseColumn) = value
            End Set
        End Property

        Public Property Dto_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Dto_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Total' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Dto_TotalColumn) = value
            End Set
        End Property

        Public Property Dto_De_Pct() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Dto_De_PctColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_De_Pct' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Dto_De_PctColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Base5Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.IVA1Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.IVA2Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.IVA3Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.IVA4Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property Total_Comanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Total_ComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Comanda' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Total_ComandaColumn) = value
            End Set
        End Property

        Public Property Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Propina' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.PropinaColumn) = value
            End Set
        End Property

        Public Property Total_Con_Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Total_Con_PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Propina' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Total_Con_PropinaColumn) = value
            End Set
        End Property

        Public Property IVA_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.IVA_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Incluido' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.IVA_IncluidoColumn) = value
            End Set
        End Property

        Public Property Importe_Entregado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Importe_EntregadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Entregado' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Importe_EntregadoColumn) = value
            End Set
        End Property

        Public Property Num_Comanda_Cocina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Num_Comanda_CocinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Comanda_Cocina' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Num_Comanda_CocinaColumn) = value
            End Set
        End Property

        Public Property Puntos_Obtenidos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Puntos_ObtenidosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Obtenidos' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Puntos_ObtenidosColumn) = value
            End Set
        End Property

        Public Property Puntos_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Puntos_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Regalo' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Puntos_RegaloColumn) = value
            End Set
        End Property

        Public Property Total_Bultos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Total_BultosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Bultos' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Total_BultosColumn) = value
            End Set
        End Property

        Public Property Tipo_Slip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Tipo_SlipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Slip' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Tipo_SlipColumn) = value
            End Set
        End Property

        Public Property Numero_Slip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Numero_SlipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Slip' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Numero_SlipColumn) = value
            End Set
        End Property

        Public Property Numero_Saltos_Slip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Numero_Saltos_SlipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Saltos_Slip' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Numero_Saltos_SlipColumn) = value
            End Set
        End Property

        Public Property Comprobante_Emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Comprobante_EmitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comprobante_Emitido' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Comprobante_EmitidoColumn) = value
            End Set
        End Property

        Public Property Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.PersonalColumn) = value
            End Set
        End Property

        Public Property Regalo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.RegaloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Regalo' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.RegaloColumn) = value
            End Set
        End Property

        Public Property Tipo_Vip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Tipo_VipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Vip' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Tipo_VipColumn) = value
            End Set
        End Property

        Public Property Nota_Cabecera1() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Nota_Cabecera1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Cabecera1' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Nota_Cabecera1Column) = value
            End Set
        End Property

        Public Property Nota_Cabecera2() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Nota_Cabecera2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Cabecera2' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Nota_Cabecera2Column) = value
            End Set
        End Property

        Public Property Nota_Cabecera3() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Nota_Cabecera3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Cabecera3' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Nota_Cabecera3Column) = value
            End Set
        End Property

        Public Property Labware() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.LabwareColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Labware' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.LabwareColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Codigo_Cliente_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente_Pago' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Codigo_Cliente_PagoColumn) = value
            End Set
        End Property

        Public Property Inet_Ticket() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Inet_TicketColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inet_Ticket' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Inet_TicketColumn) = value
            End Set
        End Property

        Public Property Inet_Clave() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Inet_ClaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inet_Clave' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Inet_ClaveColumn) = value
            End Set
        End Property

        Public Property Inet_Minutos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Inet_MinutosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inet_Minutos' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Inet_MinutosColumn) = value
            End Set
        End Property

        Public Property GUID_Cabecera() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.GUID_CabeceraColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID_Cabecera' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.GUID_CabeceraColumn) = value
            End Set
        End Property

        Public Property GUID_Descuento() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.GUID_DescuentoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID_Descuento' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.GUID_DescuentoColumn) = value
            End Set
        End Property

        Public Property GUID_Recargo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.GUID_RecargoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID_Recargo' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.GUID_RecargoColumn) = value
            End Set
        End Property

        Public Property GUID_Localizador() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.GUID_LocalizadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID_Localizador' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.GUID_LocalizadorColumn) = value
            End Set
        End Property

        Public Property Num_Impresiones() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Num_ImpresionesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Impresiones' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Num_ImpresionesColumn) = value
            End Set
        End Property

        Public Property ImporteACobrarEnPuntos_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.ImporteACobrarEnPuntos_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteACobrarEnPuntos_SDO' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.ImporteACobrarEnPuntos_SDOColumn) = value
            End Set
        End Property

        Public Property SuTurno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.SuTurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SuTurno' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.SuTurnoColumn) = value
            End Set
        End Property

        Public Property Jalsavelnda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.JalsavelndaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jalsavelnda' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.JalsavelndaColumn) = value
            End Set
        End Property

        Public Property Weblink() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.WeblinkColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weblink' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.WeblinkColumn) = value
            End Set
        End Property

        Public Property Inet_Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Inet_UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inet_Usuario' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Inet_UsuarioColumn) = value
            End Set
        End Property

        Public Property QueHacerConDescuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.QueHacerConDescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QueHacerConDescuento' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.QueHacerConDescuentoColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Comanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Tipo_Precio_ComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Comanda' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Tipo_Precio_ComandaColumn) = value
            End Set
        End Property

        Public Property NumeroReferenciaAnulaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.NumeroReferenciaAnulacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroReferenciaAnulaciones' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.NumeroReferenciaAnulacionesColumn) = value
            End Set
        End Property

        Public Property Tipo_Comanda_Weblink() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Tipo_Comanda_WeblinkColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Comanda_Weblink' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Tipo_Comanda_WeblinkColumn) = value
            End Set
        End Property

        Public Property IdWeblink() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.IdWeblinkColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdWeblink' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.IdWeblinkColumn) = value
            End Set
        End Property

        Public Property IdMarketplace() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.IdMarketplaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdMarketplace' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.IdMarketplaceColumn) = value
            End Set
        End Property

        Public Property Market() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.MarketColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Market' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.MarketColumn) = value
            End Set
        End Property

        Public Property HoraPreparacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.HoraPreparacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraPreparacion' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.HoraPreparacionColumn) = value
            End Set
        End Property

        Public Property HoraEjecucion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.HoraEjecucionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraEjecucion' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.HoraEjecucionColumn) = value
            End Set
        End Property

        Public Property CP_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.CP_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.CP_ClienteColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Poblacion_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Poblacion_ClienteColumn) = value
            End Set
        End Property

        Public Property CIF_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.CIF_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIF_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.CIF_ClienteColumn) = value
            End Set
        End Property

        Public Property Estado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.EstadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.EstadoColumn) = value
            End Set
        End Property

        Public Property TipoDocumento_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.TipoDocumento_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDocumento_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.TipoDocumento_ClienteColumn) = value
            End Set
        End Property

        Public Property Email_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Email_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Email_ClienteColumn) = value
            End Set
        End Property

        Public Property CodigoInformativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.CodigoInformativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoInformativo' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.CodigoInformativoColumn) = value
            End Set
        End Property

        Public Property Provincia_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Provincia_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Provincia_ClienteColumn) = value
            End Set
        End Property

        Public Property Pais_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Pais_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pais_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Pais_ClienteColumn) = value
            End Set
        End Property

        Public Property PaisResidencia_Cliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.PaisResidencia_ClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaisResidencia_Cliente' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.PaisResidencia_ClienteColumn) = value
            End Set
        End Property

        Public Property MarketName() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.MarketNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketName' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.MarketNameColumn) = value
            End Set
        End Property

        Public Property Codigo_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Codigo_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_IVA1' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Codigo_IVA1Column) = value
            End Set
        End Property

        Public Property Codigo_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Codigo_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_IVA2' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Codigo_IVA2Column) = value
            End Set
        End Property

        Public Property Codigo_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Codigo_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_IVA3' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Codigo_IVA3Column) = value
            End Set
        End Property

        Public Property Codigo_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Codigo_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_IVA4' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Codigo_IVA4Column) = value
            End Set
        End Property

        Public Property Codigo_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Codigo_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_IVA5' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Codigo_IVA5Column) = value
            End Set
        End Property

        Public Property ComandaFacturada_Weblink() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.ComandaFacturada_WeblinkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComandaFacturada_Weblink' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.ComandaFacturada_WeblinkColumn) = value
            End Set
        End Property

        Public Property LoyaltyClientId() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.LoyaltyClientIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoyaltyClientId' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.LoyaltyClientIdColumn) = value
            End Set
        End Property

        Public Property LoyaltyDiscountsIds() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.LoyaltyDiscountsIdsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoyaltyDiscountsIds' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.LoyaltyDiscountsIdsColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal_Largo() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Cabecera.Nombre_Fiscal_LargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal_Largo' in table 'Comandas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Cabecera.Nombre_Fiscal_LargoColumn) = value
            End Set
        End Property
    End Class

    Public Class Comandas_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comandas_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comandas_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comandas_CabeceraRow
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

    Partial Public Class Comandas_ComentariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_ComentariosRow)

        Private columnTipo As Global.System.Data.DataColumn

        Private columnSalon_Barra As Global.System.Data.DataColumn

        Private columnNumero_Referencia As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea_Comandas As Global.System.Data.DataColumn

        Private columnTipo_Desglose As Global.System.Data.DataColumn

        Private columnLinea_Desglose As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnGUID_Item As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comandas_Comentarios"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Linea_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comandas
            End Get
        End Property

        Public ReadOnly Property Tipo_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Desglose
            End Get
        End Property

        Public ReadOnly Property Linea_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Desglose
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property GUID_ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_Item
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comandas_ComentariosRow
            Get
                Return CType(Me.Rows(index),Comandas_ComentariosRow)
            End Get
        End Property

        Public Event Comandas_ComentariosRowChanging As Comandas_ComentariosRowChangeEventHandler

        Public Event Comandas_ComentariosRowChanged As Comandas_ComentariosRowChangeEventHandler

        Public Event Comandas_ComentariosRowDeleting As Comandas_ComentariosRowChangeEventHandler

        Public Event Comandas_ComentariosRowDeleted As Comandas_ComentariosRowChangeEventHandler

        Public Overloads Sub AddComandas_ComentariosRow(ByVal row As Comandas_ComentariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComandas_ComentariosRow(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comandas As Decimal, ByVal Tipo_Desglose As Decimal, ByVal Linea_Desglose As Decimal, ByVal Linea As Decimal, ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal GUID_Item() As Byte) As Comandas_ComentariosRow
            Dim rowComandas_ComentariosRow As Comandas_ComentariosRow = CType(Me.NewRow,Comandas_ComentariosRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comandas, Tipo_Desglose, Linea_Desglose, Linea, Codigo, Descripcion, Unidades, GUID_Item}
            rowComandas_ComentariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandas_ComentariosRow)
            Return rowComandas_ComentariosRow
        End Function

        Public Function FindByTipoSalon_BarraNumero_ReferenciaTerminalLinea_ComandasTipo_DesgloseLinea_DesgloseLinea(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comandas As Decimal, ByVal Tipo_Desglose As Decimal, ByVal Linea_Desglose As Decimal, ByVal Linea As Decimal) As Comandas_ComentariosRow
            Return CType(Me.Rows.Find(New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comandas, Tipo_Desglose, Linea_Desglose, Linea}),Comandas_ComentariosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comandas_ComentariosDataTable = CType(MyBase.Clone,Comandas_ComentariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comandas_ComentariosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea_Comandas = MyBase.Columns("Linea_Comandas")
            Me.columnTipo_Desglose = MyBase.Columns("Tipo_Desglose")
            Me.columnLinea_Desglose = MyBase.Columns("Linea_Desglose")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnGUID_Item = MyBase.Columns("GUID_Item")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea_Comandas = New Global.System.Data.DataColumn("Linea_Comandas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comandas)
            Me.columnTipo_Desglose = New Global.System.Data.DataColumn("Tipo_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Desglose)
            Me.columnLinea_Desglose = New Global.System.Data.DataColumn("Linea_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Desglose)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnGUID_Item = New Global.System.Data.DataColumn("GUID_Item", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Item)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipo, Me.columnSalon_Barra, Me.columnNumero_Referencia, Me.columnTerminal, Me.columnLinea_Comandas, Me.columnTipo_Desglose, Me.columnLinea_Desglose, Me.columnLinea}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnLinea_Comandas.AllowDBNull = false
            Me.columnLinea_Desglose.AllowDBNull = false
            Me.columnNumero_Referencia.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
            Me.columnTipo_Desglose.AllowDBNull = false
        End Sub

        Public Function NewComandas_ComentariosRow() As Comandas_ComentariosRow
            Return CType(Me.NewRow,Comandas_ComentariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comandas_ComentariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comandas_ComentariosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comandas_ComentariosRowChanged(Me, New Comandas_ComentariosRowChangeEvent(CType(e.Row,Comandas_ComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comandas_ComentariosRowChanging(Me, New Comandas_ComentariosRowChangeEvent(CType(e.Row,Comandas_ComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comandas_ComentariosRowDeleted(Me, New Comandas_ComentariosRowChangeEvent(CType(e.Row,Comandas_ComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comandas_ComentariosRowDeleting(Me, New Comandas_ComentariosRowChangeEvent(CType(e.Row,Comandas_ComentariosRow), e.Action))
        End Sub

        Public Sub RemoveComandas_ComentariosRow(ByVal row As Comandas_ComentariosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comandas_ComentariosRow
        Inherits Global.System.Data.DataRow

        Private tableComandas_Comentarios As Comandas_ComentariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandas_Comentarios = CType(Me.Table,Comandas_ComentariosDataTable)
        End Sub

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.Numero_ReferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Referencia' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea_Comandas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.Linea_ComandasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comandas' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.Linea_ComandasColumn) = value
            End Set
        End Property

        Public Property Tipo_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.Tipo_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Desglose' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.Tipo_DesgloseColumn) = value
            End Set
        End Property

        Public Property Linea_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.Linea_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Desglose' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.Linea_DesgloseColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.LineaColumn) = value
            End Set
        End Property

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.UnidadesColumn) = value
            End Set
        End Property

        Public Property GUID_Item() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Comentarios.GUID_ItemColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID_Item' in table 'Comandas_Comentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Comentarios.GUID_ItemColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Comentarios.TerminalColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Comentarios.DescripcionColumn)
        End Function
    End Class

    Public Class Comandas_ComentariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comandas_ComentariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comandas_ComentariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comandas_ComentariosRow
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

    Partial Public Class Comandas_FastfoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_FastfoodRow)

        Private columnTipo As Global.System.Data.DataColumn

        Private columnSalon_Barra As Global.System.Data.DataColumn

        Private columnNumero_Referencia As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea_Comanda As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnMitad As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnEs_fijo As Global.System.Data.DataColumn

        Private columnUds_Impre_Cocina As Global.System.Data.DataColumn

        Private columnPrecio_Para_Desglose As Global.System.Data.DataColumn

        Private columnGUID_Item As Global.System.Data.DataColumn

        Private columnComprobante_Emitido As Global.System.Data.DataColumn

        Private columnLinea_Aparcada As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comandas_Fastfood"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Linea_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comanda
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property MitadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMitad
            End Get
        End Property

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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property Es_fijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_fijo
            End Get
        End Property

        Public ReadOnly Property Uds_Impre_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Impre_Cocina
            End Get
        End Property

        Public ReadOnly Property Precio_Para_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Para_Desglose
            End Get
        End Property

        Public ReadOnly Property GUID_ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_Item
            End Get
        End Property

        Public ReadOnly Property Comprobante_EmitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComprobante_Emitido
            End Get
        End Property

        Public ReadOnly Property Linea_AparcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Aparcada
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comandas_FastfoodRow
            Get
                Return CType(Me.Rows(index),Comandas_FastfoodRow)
            End Get
        End Property

        Public Event Comandas_FastfoodRowChanging As Comandas_FastfoodRowChangeEventHandler

        Public Event Comandas_FastfoodRowChanged As Comandas_FastfoodRowChangeEventHandler

        Public Event Comandas_FastfoodRowDeleting As Comandas_FastfoodRowChangeEventHandler

        Public Event Comandas_FastfoodRowDeleted As Comandas_FastfoodRowChangeEventHandler

        Public Overloads Sub AddComandas_FastfoodRow(ByVal row As Comandas_FastfoodRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComandas_FastfoodRow(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comanda As Decimal, ByVal Linea As Decimal, ByVal Mitad As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Es_fijo As Boolean, ByVal Uds_Impre_Cocina As Decimal, ByVal Precio_Para_Desglose As Decimal, ByVal GUID_Item() As Byte, ByVal Comprobante_Emitido As Boolean, ByVal Linea_Aparcada As Boolean) As Comandas_FastfoodRow
            Dim rowComandas_FastfoodRow As Comandas_FastfoodRow = CType(Me.NewRow,Comandas_FastfoodRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comanda, Linea, Mitad, PLU, Descripcion, Unidades, Es_fijo, Uds_Impre_Cocina, Precio_Para_Desglose, GUID_Item, Comprobante_Emitido, Linea_Aparcada}
            rowComandas_FastfoodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandas_FastfoodRow)
            Return rowComandas_FastfoodRow
        End Function

        Public Function FindByTipoSalon_BarraNumero_ReferenciaTerminalLinea_ComandaMitadLinea(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comanda As Decimal, ByVal Mitad As Decimal, ByVal Linea As Decimal) As Comandas_FastfoodRow
            Return CType(Me.Rows.Find(New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comanda, Mitad, Linea}),Comandas_FastfoodRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comandas_FastfoodDataTable = CType(MyBase.Clone,Comandas_FastfoodDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comandas_FastfoodDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea_Comanda = MyBase.Columns("Linea_Comanda")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnMitad = MyBase.Columns("Mitad")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnEs_fijo = MyBase.Columns("Es_fijo")
            Me.columnUds_Impre_Cocina = MyBase.Columns("Uds_Impre_Cocina")
            Me.columnPrecio_Para_Desglose = MyBase.Columns("Precio_Para_Desglose")
            Me.columnGUID_Item = MyBase.Columns("GUID_Item")
            Me.columnComprobante_Emitido = MyBase.Columns("Comprobante_Emitido")
            Me.columnLinea_Aparcada = MyBase.Columns("Linea_Aparcada")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea_Comanda = New Global.System.Data.DataColumn("Linea_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comanda)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnMitad = New Global.System.Data.DataColumn("Mitad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMitad)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnEs_fijo = New Global.System.Data.DataColumn("Es_fijo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_fijo)
            Me.columnUds_Impre_Cocina = New Global.System.Data.DataColumn("Uds_Impre_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Impre_Cocina)
            Me.columnPrecio_Para_Desglose = New Global.System.Data.DataColumn("Precio_Para_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Para_Desglose)
            Me.columnGUID_Item = New Global.System.Data.DataColumn("GUID_Item", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Item)
            Me.columnComprobante_Emitido = New Global.System.Data.DataColumn("Comprobante_Emitido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComprobante_Emitido)
            Me.columnLinea_Aparcada = New Global.System.Data.DataColumn("Linea_Aparcada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Aparcada)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipo, Me.columnSalon_Barra, Me.columnNumero_Referencia, Me.columnTerminal, Me.columnLinea_Comanda, Me.columnMitad, Me.columnLinea}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnLinea_Comanda.AllowDBNull = false
            Me.columnMitad.AllowDBNull = false
            Me.columnNumero_Referencia.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewComandas_FastfoodRow() As Comandas_FastfoodRow
            Return CType(Me.NewRow,Comandas_FastfoodRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comandas_FastfoodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comandas_FastfoodRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comandas_FastfoodRowChanged(Me, New Comandas_FastfoodRowChangeEvent(CType(e.Row,Comandas_FastfoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comandas_FastfoodRowChanging(Me, New Comandas_FastfoodRowChangeEvent(CType(e.Row,Comandas_FastfoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comandas_FastfoodRowDeleted(Me, New Comandas_FastfoodRowChangeEvent(CType(e.Row,Comandas_FastfoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comandas_FastfoodRowDeleting(Me, New Comandas_FastfoodRowChangeEvent(CType(e.Row,Comandas_FastfoodRow), e.Action))
        End Sub

        Public Sub RemoveComandas_FastfoodRow(ByVal row As Comandas_FastfoodRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comandas_FastfoodRow
        Inherits Global.System.Data.DataRow

        Private tableComandas_Fastfood As Comandas_FastfoodDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandas_Fastfood = CType(Me.Table,Comandas_FastfoodDataTable)
        End Sub

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.Numero_ReferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Referencia' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea_Comanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.Linea_ComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comanda' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.Linea_ComandaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.LineaColumn) = value
            End Set
        End Property

        Public Property Mitad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.MitadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mitad' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.MitadColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.UnidadesColumn) = value
            End Set
        End Property

        Public Property Es_fijo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.Es_fijoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_fijo' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.Es_fijoColumn) = value
            End Set
        End Property

        Public Property Uds_Impre_Cocina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.Uds_Impre_CocinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Impre_Cocina' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.Uds_Impre_CocinaColumn) = value
            End Set
        End Property

        Public Property Precio_Para_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.Precio_Para_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Para_Desglose' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.Precio_Para_DesgloseColumn) = value
            End Set
        End Property

        Public Property GUID_Item() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.GUID_ItemColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID_Item' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.GUID_ItemColumn) = value
            End Set
        End Property

        Public Property Comprobante_Emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.Comprobante_EmitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comprobante_Emitido' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.Comprobante_EmitidoColumn) = value
            End Set
        End Property

        Public Property Linea_Aparcada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Fastfood.Linea_AparcadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Aparcada' in table 'Comandas_Fastfood' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Fastfood.Linea_AparcadaColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Fastfood.TerminalColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Fastfood.DescripcionColumn)
        End Function
    End Class

    Public Class Comandas_FastfoodRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comandas_FastfoodRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comandas_FastfoodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comandas_FastfoodRow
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

    Partial Public Class Comandas_LotesNSerieDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_LotesNSerieRow)

        Private columnTipo As Global.System.Data.DataColumn

        Private columnSalon_Barra As Global.System.Data.DataColumn

        Private columnNumero_Referencia As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSublinea As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnLote As Global.System.Data.DataColumn

        Private columnN_Serie As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comandas_LotesNSerie"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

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

        Public ReadOnly Property SublineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSublinea
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property N_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Serie
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comandas_LotesNSerieRow
            Get
                Return CType(Me.Rows(index),Comandas_LotesNSerieRow)
            End Get
        End Property

        Public Event Comandas_LotesNSerieRowChanging As Comandas_LotesNSerieRowChangeEventHandler

        Public Event Comandas_LotesNSerieRowChanged As Comandas_LotesNSerieRowChangeEventHandler

        Public Event Comandas_LotesNSerieRowDeleting As Comandas_LotesNSerieRowChangeEventHandler

        Public Event Comandas_LotesNSerieRowDeleted As Comandas_LotesNSerieRowChangeEventHandler

        Public Overloads Sub AddComandas_LotesNSerieRow(ByVal row As Comandas_LotesNSerieRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComandas_LotesNSerieRow(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Sublinea As Decimal, ByVal PLU As Decimal, ByVal Unidades As Decimal, ByVal Lote As String, ByVal N_Serie As String) As Comandas_LotesNSerieRow
            Dim rowComandas_LotesNSerieRow As Comandas_LotesNSerieRow = CType(Me.NewRow,Comandas_LotesNSerieRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea, Sublinea, PLU, Unidades, Lote, N_Serie}
            rowComandas_LotesNSerieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandas_LotesNSerieRow)
            Return rowComandas_LotesNSerieRow
        End Function

        Public Function FindByTipoSalon_BarraNumero_ReferenciaTerminalLineaSublinea(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Sublinea As Decimal) As Comandas_LotesNSerieRow
            Return CType(Me.Rows.Find(New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea, Sublinea}),Comandas_LotesNSerieRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comandas_LotesNSerieDataTable = CType(MyBase.Clone,Comandas_LotesNSerieDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comandas_LotesNSerieDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSublinea = MyBase.Columns("Sublinea")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnN_Serie = MyBase.Columns("N_Serie")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSublinea = New Global.System.Data.DataColumn("Sublinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSublinea)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnN_Serie = New Global.System.Data.DataColumn("N_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Serie)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipo, Me.columnSalon_Barra, Me.columnNumero_Referencia, Me.columnTerminal, Me.columnLinea, Me.columnSublinea}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnNumero_Referencia.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnSublinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewComandas_LotesNSerieRow() As Comandas_LotesNSerieRow
            Return CType(Me.NewRow,Comandas_LotesNSerieRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comandas_LotesNSerieRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comandas_LotesNSerieRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comandas_LotesNSerieRowChanged(Me, New Comandas_LotesNSerieRowChangeEvent(CType(e.Row,Comandas_LotesNSerieRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comandas_LotesNSerieRowChanging(Me, New Comandas_LotesNSerieRowChangeEvent(CType(e.Row,Comandas_LotesNSerieRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comandas_LotesNSerieRowDeleted(Me, New Comandas_LotesNSerieRowChangeEvent(CType(e.Row,Comandas_LotesNSerieRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comandas_LotesNSerieRowDeleting(Me, New Comandas_LotesNSerieRowChangeEvent(CType(e.Row,Comandas_LotesNSerieRow), e.Action))
        End Sub

        Public Sub RemoveComandas_LotesNSerieRow(ByVal row As Comandas_LotesNSerieRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comandas_LotesNSerieRow
        Inherits Global.System.Data.DataRow

        Private tableComandas_LotesNSerie As Comandas_LotesNSerieDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandas_LotesNSerie = CType(Me.Table,Comandas_LotesNSerieDataTable)
        End Sub

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_LotesNSerie.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Comandas_LotesNSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_LotesNSerie.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_LotesNSerie.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'Comandas_LotesNSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_LotesNSerie.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_LotesNSerie.Numero_ReferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Referencia' in table 'Comandas_LotesNSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_LotesNSerie.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_LotesNSerie.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Comandas_LotesNSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_LotesNSerie.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_LotesNSerie.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comandas_LotesNSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_LotesNSerie.LineaColumn) = value
            End Set
        End Property

        Public Property Sublinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_LotesNSerie.SublineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sublinea' in table 'Comandas_LotesNSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_LotesNSerie.SublineaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_LotesNSerie.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'Comandas_LotesNSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_LotesNSerie.PLUColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_LotesNSerie.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Comandas_LotesNSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_LotesNSerie.UnidadesColumn) = value
            End Set
        End Property

        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_LotesNSerie.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'Comandas_LotesNSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_LotesNSerie.LoteColumn) = value
            End Set
        End Property

        Public Property N_Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_LotesNSerie.N_SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Serie' in table 'Comandas_LotesNSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_LotesNSerie.N_SerieColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableComandas_LotesNSerie.TerminalColumn)
        End Function
    End Class

    Public Class Comandas_LotesNSerieRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comandas_LotesNSerieRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comandas_LotesNSerieRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comandas_LotesNSerieRow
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

    Partial Public Class Comandas_MenusDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_MenusRow)

        Private columnTipo As Global.System.Data.DataColumn

        Private columnSalon_Barra As Global.System.Data.DataColumn

        Private columnNumero_Referencia As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea_Comanda As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnIndexGrupo As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnSuplemento As Global.System.Data.DataColumn

        Private columnPMC As Global.System.Data.DataColumn

        Private columnUPC As Global.System.Data.DataColumn

        Private columnImp_Aux As Global.System.Data.DataColumn

        Private columnNivel_Impresion As Global.System.Data.DataColumn

        Private columnUds_Impre_Cocina As Global.System.Data.DataColumn

        Private columnPrecio_Para_Desglose As Global.System.Data.DataColumn

        Private columnGUID_Item As Global.System.Data.DataColumn

        Private columnComprobante_Emitido As Global.System.Data.DataColumn

        Private columnLinea_Aparcada As Global.System.Data.DataColumn

        Private columnDescripcion_Cocina As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comandas_Menus"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Linea_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comanda
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property IndexGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndexGrupo
            End Get
        End Property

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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento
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

        Public ReadOnly Property Imp_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aux
            End Get
        End Property

        Public ReadOnly Property Nivel_ImpresionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel_Impresion
            End Get
        End Property

        Public ReadOnly Property Uds_Impre_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Impre_Cocina
            End Get
        End Property

        Public ReadOnly Property Precio_Para_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Para_Desglose
            End Get
        End Property

        Public ReadOnly Property GUID_ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_Item
            End Get
        End Property

        Public ReadOnly Property Comprobante_EmitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComprobante_Emitido
            End Get
        End Property

        Public ReadOnly Property Linea_AparcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Aparcada
            End Get
        End Property

        Public ReadOnly Property Descripcion_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Cocina
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comandas_MenusRow
            Get
                Return CType(Me.Rows(index),Comandas_MenusRow)
            End Get
        End Property

        Public Event Comandas_MenusRowChanging As Comandas_MenusRowChangeEventHandler

        Public Event Comandas_MenusRowChanged As Comandas_MenusRowChangeEventHandler

        Public Event Comandas_MenusRowDeleting As Comandas_MenusRowChangeEventHandler

        Public Event Comandas_MenusRowDeleted As Comandas_MenusRowChangeEventHandler

        Public Overloads Sub AddComandas_MenusRow(ByVal row As Comandas_MenusRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComandas_MenusRow(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comanda As Decimal, ByVal Linea As Decimal, ByVal IndexGrupo As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Suplemento As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal Imp_Aux As String, ByVal Nivel_Impresion As Decimal, ByVal Uds_Impre_Cocina As Decimal, ByVal Precio_Para_Desglose As Decimal, ByVal GUID_Item() As Byte, ByVal Comprobante_Emitido As Boolean, ByVal Linea_Aparcada As Boolean, ByVal Descripcion_Cocina As String) As Comandas_MenusRow
            Dim rowComandas_MenusRow As Comandas_MenusRow = CType(Me.NewRow,Comandas_MenusRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comanda, Linea, IndexGrupo, PLU, Descripcion, Unidades, Suplemento, PMC, UPC, Imp_Aux, Nivel_Impresion, Uds_Impre_Cocina, Precio_Para_Desglose, GUID_Item, Comprobante_Emitido, Linea_Aparcada, Descripcion_Cocina}
            rowComandas_MenusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandas_MenusRow)
            Return rowComandas_MenusRow
        End Function

        Public Function FindByTipoSalon_BarraNumero_ReferenciaTerminalLinea_ComandaLinea(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comanda As Decimal, ByVal Linea As Decimal) As Comandas_MenusRow
            Return CType(Me.Rows.Find(New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comanda, Linea}),Comandas_MenusRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comandas_MenusDataTable = CType(MyBase.Clone,Comandas_MenusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comandas_MenusDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea_Comanda = MyBase.Columns("Linea_Comanda")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnIndexGrupo = MyBase.Columns("IndexGrupo")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnSuplemento = MyBase.Columns("Suplemento")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnImp_Aux = MyBase.Columns("Imp_Aux")
            Me.columnNivel_Impresion = MyBase.Columns("Nivel_Impresion")
            Me.columnUds_Impre_Cocina = MyBase.Columns("Uds_Impre_Cocina")
            Me.columnPrecio_Para_Desglose = MyBase.Columns("Precio_Para_Desglose")
            Me.columnGUID_Item = MyBase.Columns("GUID_Item")
            Me.columnComprobante_Emitido = MyBase.Columns("Comprobante_Emitido")
            Me.columnLinea_Aparcada = MyBase.Columns("Linea_Aparcada")
            Me.columnDescripcion_Cocina = MyBase.Columns("Descripcion_Cocina")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea_Comanda = New Global.System.Data.DataColumn("Linea_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comanda)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnIndexGrupo = New Global.System.Data.DataColumn("IndexGrupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexGrupo)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnSuplemento = New Global.System.Data.DataColumn("Suplemento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnImp_Aux = New Global.System.Data.DataColumn("Imp_Aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp_Aux)
            Me.columnNivel_Impresion = New Global.System.Data.DataColumn("Nivel_Impresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel_Impresion)
            Me.columnUds_Impre_Cocina = New Global.System.Data.DataColumn("Uds_Impre_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Impre_Cocina)
            Me.columnPrecio_Para_Desglose = New Global.System.Data.DataColumn("Precio_Para_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Para_Desglose)
            Me.columnGUID_Item = New Global.System.Data.DataColumn("GUID_Item", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Item)
            Me.columnComprobante_Emitido = New Global.System.Data.DataColumn("Comprobante_Emitido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComprobante_Emitido)
            Me.columnLinea_Aparcada = New Global.System.Data.DataColumn("Linea_Aparcada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Aparcada)
            Me.columnDescripcion_Cocina = New Global.System.Data.DataColumn("Descripcion_Cocina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Cocina)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipo, Me.columnSalon_Barra, Me.columnNumero_Referencia, Me.columnTerminal, Me.columnLinea_Comanda, Me.columnLinea}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnLinea_Comanda.AllowDBNull = false
            Me.columnNumero_Referencia.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewComandas_MenusRow() As Comandas_MenusRow
            Return CType(Me.NewRow,Comandas_MenusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comandas_MenusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comandas_MenusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comandas_MenusRowChanged(Me, New Comandas_MenusRowChangeEvent(CType(e.Row,Comandas_MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comandas_MenusRowChanging(Me, New Comandas_MenusRowChangeEvent(CType(e.Row,Comandas_MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comandas_MenusRowDeleted(Me, New Comandas_MenusRowChangeEvent(CType(e.Row,Comandas_MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comandas_MenusRowDeleting(Me, New Comandas_MenusRowChangeEvent(CType(e.Row,Comandas_MenusRow), e.Action))
        End Sub

        Public Sub RemoveComandas_MenusRow(ByVal row As Comandas_MenusRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comandas_MenusRow
        Inherits Global.System.Data.DataRow

        Private tableComandas_Menus As Comandas_MenusDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandas_Menus = CType(Me.Table,Comandas_MenusDataTable)
        End Sub

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.Numero_ReferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Referencia' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea_Comanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.Linea_ComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comanda' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.Linea_ComandaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.LineaColumn) = value
            End Set
        End Property

        Public Property IndexGrupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.IndexGrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndexGrupo' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.IndexGrupoColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.UnidadesColumn) = value
            End Set
        End Property

        Public Property Suplemento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.SuplementoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.SuplementoColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.PMCColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.UPCColumn) = value
            End Set
        End Property

        Public Property Imp_Aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.Imp_AuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aux' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.Imp_AuxColumn) = value
            End Set
        End Property

        Public Property Nivel_Impresion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.Nivel_ImpresionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel_Impresion' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.Nivel_ImpresionColumn) = value
            End Set
        End Property

        Public Property Uds_Impre_Cocina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.Uds_Impre_CocinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Impre_Cocina' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.Uds_Impre_CocinaColumn) = value
            End Set
        End Property

        Public Property Precio_Para_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.Precio_Para_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Para_Desglose' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.Precio_Para_DesgloseColumn) = value
            End Set
        End Property

        Public Property GUID_Item() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.GUID_ItemColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID_Item' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.GUID_ItemColumn) = value
            End Set
        End Property

        Public Property Comprobante_Emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.Comprobante_EmitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comprobante_Emitido' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.Comprobante_EmitidoColumn) = value
            End Set
        End Property

        Public Property Linea_Aparcada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.Linea_AparcadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Aparcada' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.Linea_AparcadaColumn) = value
            End Set
        End Property

        Public Property Descripcion_Cocina() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Menus.Descripcion_CocinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Cocina' in table 'Comandas_Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Menus.Descripcion_CocinaColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Menus.TerminalColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Menus.DescripcionColumn)
        End Function
    End Class

    Public Class Comandas_MenusRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comandas_MenusRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comandas_MenusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comandas_MenusRow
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

    Partial Public Class Comandas_PacksDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_PacksRow)

        Private columnTipo As Global.System.Data.DataColumn

        Private columnSalon_Barra As Global.System.Data.DataColumn

        Private columnNumero_Referencia As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea_Comanda As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnGrupo As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnSuplemento As Global.System.Data.DataColumn

        Private columnTotal_Linea As Global.System.Data.DataColumn

        Private columnSumarPrecio As Global.System.Data.DataColumn

        Private columnUds_Impre_Cocina As Global.System.Data.DataColumn

        Private columnPrecio_Para_Desglose As Global.System.Data.DataColumn

        Private columnGUID_Item As Global.System.Data.DataColumn

        Private columnDescripcion_Ticket As Global.System.Data.DataColumn

        Private columnDescripcion_Cocina As Global.System.Data.DataColumn

        Private columnComprobante_Emitido As Global.System.Data.DataColumn

        Private columnLinea_Aparcada As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comandas_Packs"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Linea_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comanda
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property GrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo
            End Get
        End Property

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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento
            End Get
        End Property

        Public ReadOnly Property Total_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Linea
            End Get
        End Property

        Public ReadOnly Property SumarPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumarPrecio
            End Get
        End Property

        Public ReadOnly Property Uds_Impre_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Impre_Cocina
            End Get
        End Property

        Public ReadOnly Property Precio_Para_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Para_Desglose
            End Get
        End Property

        Public ReadOnly Property GUID_ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID_Item
            End Get
        End Property

        Public ReadOnly Property Descripcion_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ticket
            End Get
        End Property

        Public ReadOnly Property Descripcion_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Cocina
            End Get
        End Property

        Public ReadOnly Property Comprobante_EmitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComprobante_Emitido
            End Get
        End Property

        Public ReadOnly Property Linea_AparcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Aparcada
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comandas_PacksRow
            Get
                Return CType(Me.Rows(index),Comandas_PacksRow)
            End Get
        End Property

        Public Event Comandas_PacksRowChanging As Comandas_PacksRowChangeEventHandler

        Public Event Comandas_PacksRowChanged As Comandas_PacksRowChangeEventHandler

        Public Event Comandas_PacksRowDeleting As Comandas_PacksRowChangeEventHandler

        Public Event Comandas_PacksRowDeleted As Comandas_PacksRowChangeEventHandler

        Public Overloads Sub AddComandas_PacksRow(ByVal row As Comandas_PacksRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComandas_PacksRow(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comanda As Decimal, ByVal Linea As Decimal, ByVal Grupo As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Suplemento As Decimal, ByVal Total_Linea As Decimal, ByVal SumarPrecio As Boolean, ByVal Uds_Impre_Cocina As Decimal, ByVal Precio_Para_Desglose As Decimal, ByVal GUID_Item() As Byte, ByVal Descripcion_Ticket As String, ByVal Descripcion_Cocina As String, ByVal Comprobante_Emitido As Boolean, ByVal Linea_Aparcada As Boolean) As Comandas_PacksRow
            Dim rowComandas_PacksRow As Comandas_PacksRow = CType(Me.NewRow,Comandas_PacksRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comanda, Linea, Grupo, PLU, Descripcion, Unidades, Precio, Suplemento, Total_Linea, SumarPrecio, Uds_Impre_Cocina, Precio_Para_Desglose, GUID_Item, Descripcion_Ticket, Descripcion_Cocina, Comprobante_Emitido, Linea_Aparcada}
            rowComandas_PacksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandas_PacksRow)
            Return rowComandas_PacksRow
        End Function

        Public Function FindByTipoSalon_BarraNumero_ReferenciaTerminalLinea_ComandaLinea(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comanda As Decimal, ByVal Linea As Decimal) As Comandas_PacksRow
            Return CType(Me.Rows.Find(New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comanda, Linea}),Comandas_PacksRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comandas_PacksDataTable = CType(MyBase.Clone,Comandas_PacksDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comandas_PacksDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea_Comanda = MyBase.Columns("Linea_Comanda")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnGrupo = MyBase.Columns("Grupo")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnSuplemento = MyBase.Columns("Suplemento")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
            Me.columnSumarPrecio = MyBase.Columns("SumarPrecio")
            Me.columnUds_Impre_Cocina = MyBase.Columns("Uds_Impre_Cocina")
            Me.columnPrecio_Para_Desglose = MyBase.Columns("Precio_Para_Desglose")
            Me.columnGUID_Item = MyBase.Columns("GUID_Item")
            Me.columnDescripcion_Ticket = MyBase.Columns("Descripcion_Ticket")
            Me.columnDescripcion_Cocina = MyBase.Columns("Descripcion_Cocina")
            Me.columnComprobante_Emitido = MyBase.Columns("Comprobante_Emitido")
            Me.columnLinea_Aparcada = MyBase.Columns("Linea_Aparcada")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea_Comanda = New Global.System.Data.DataColumn("Linea_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comanda)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnSuplemento = New Global.System.Data.DataColumn("Suplemento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento)
            Me.columnTotal_Linea = New Global.System.Data.DataColumn("Total_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Linea)
            Me.columnSumarPrecio = New Global.System.Data.DataColumn("SumarPrecio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumarPrecio)
            Me.columnUds_Impre_Cocina = New Global.System.Data.DataColumn("Uds_Impre_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Impre_Cocina)
            Me.columnPrecio_Para_Desglose = New Global.System.Data.DataColumn("Precio_Para_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Para_Desglose)
            Me.columnGUID_Item = New Global.System.Data.DataColumn("GUID_Item", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Item)
            Me.columnDescripcion_Ticket = New Global.System.Data.DataColumn("Descripcion_Ticket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ticket)
            Me.columnDescripcion_Cocina = New Global.System.Data.DataColumn("Descripcion_Cocina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Cocina)
            Me.columnComprobante_Emitido = New Global.System.Data.DataColumn("Comprobante_Emitido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComprobante_Emitido)
            Me.columnLinea_Aparcada = New Global.System.Data.DataColumn("Linea_Aparcada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Aparcada)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipo, Me.columnSalon_Barra, Me.columnNumero_Referencia, Me.columnTerminal, Me.columnLinea_Comanda, Me.columnLinea}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnLinea_Comanda.AllowDBNull = false
            Me.columnNumero_Referencia.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewComandas_PacksRow() As Comandas_PacksRow
            Return CType(Me.NewRow,Comandas_PacksRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comandas_PacksRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comandas_PacksRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comandas_PacksRowChanged(Me, New Comandas_PacksRowChangeEvent(CType(e.Row,Comandas_PacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comandas_PacksRowChanging(Me, New Comandas_PacksRowChangeEvent(CType(e.Row,Comandas_PacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comandas_PacksRowDeleted(Me, New Comandas_PacksRowChangeEvent(CType(e.Row,Comandas_PacksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comandas_PacksRowDeleting(Me, New Comandas_PacksRowChangeEvent(CType(e.Row,Comandas_PacksRow), e.Action))
        End Sub

        Public Sub RemoveComandas_PacksRow(ByVal row As Comandas_PacksRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comandas_PacksRow
        Inherits Global.System.Data.DataRow

        Private tableComandas_Packs As Comandas_PacksDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandas_Packs = CType(Me.Table,Comandas_PacksDataTable)
        End Sub

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.Numero_ReferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Referencia' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea_Comanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.Linea_ComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comanda' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.Linea_ComandaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.LineaColumn) = value
            End Set
        End Property

        Public Property Grupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.GrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.GrupoColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.PrecioColumn) = value
            End Set
        End Property

        Public Property Suplemento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.SuplementoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.SuplementoColumn) = value
            End Set
        End Property

        Public Property Total_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.Total_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Linea' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.Total_LineaColumn) = value
            End Set
        End Property

        Public Property SumarPrecio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.SumarPrecioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumarPrecio' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.SumarPrecioColumn) = value
            End Set
        End Property

        Public Property Uds_Impre_Cocina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.Uds_Impre_CocinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Impre_Cocina' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.Uds_Impre_CocinaColumn) = value
            End Set
        End Property

        Public Property Precio_Para_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.Precio_Para_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Para_Desglose' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.Precio_Para_DesgloseColumn) = value
            End Set
        End Property

        Public Property GUID_Item() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.GUID_ItemColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID_Item' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.GUID_ItemColumn) = value
            End Set
        End Property

        Public Property Descripcion_Ticket() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.Descripcion_TicketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Ticket' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.Descripcion_TicketColumn) = value
            End Set
        End Property

        Public Property Descripcion_Cocina() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.Descripcion_CocinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Cocina' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.Descripcion_CocinaColumn) = value
            End Set
        End Property

        Public Property Comprobante_Emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.Comprobante_EmitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comprobante_Emitido' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.Comprobante_EmitidoColumn) = value
            End Set
        End Property

        Public Property Linea_Aparcada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Packs.Linea_AparcadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Aparcada' in table 'Comandas_Packs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Packs.Linea_AparcadaColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Packs.TerminalColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Packs.DescripcionColumn)
        End Function

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Packs.PrecioColumn)
        End Function
    End Class

    Public Class Comandas_PacksRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comandas_PacksRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comandas_PacksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comandas_PacksRow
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

    Partial Public Class Comandas_TratamientosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_TratamientosRow)

        Private columnTipo As Global.System.Data.DataColumn

        Private columnSalon_Barra As Global.System.Data.DataColumn

        Private columnNumero_Referencia As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea_Comanda As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnTotal_Linea As Global.System.Data.DataColumn

        Private columnPrecio_Para_Desglose As Global.System.Data.DataColumn

        Private columnComprobante_Emitido As Global.System.Data.DataColumn

        Private columnLinea_Aparcada As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comandas_Tratamientos"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Linea_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Comanda
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Total_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Linea
            End Get
        End Property

        Public ReadOnly Property Precio_Para_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Para_Desglose
            End Get
        End Property

        Public ReadOnly Property Comprobante_EmitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComprobante_Emitido
            End Get
        End Property

        Public ReadOnly Property Linea_AparcadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Aparcada
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comandas_TratamientosRow
            Get
                Return CType(Me.Rows(index),Comandas_TratamientosRow)
            End Get
        End Property

        Public Event Comandas_TratamientosRowChanging As Comandas_TratamientosRowChangeEventHandler

        Public Event Comandas_TratamientosRowChanged As Comandas_TratamientosRowChangeEventHandler

        Public Event Comandas_TratamientosRowDeleting As Comandas_TratamientosRowChangeEventHandler

        Public Event Comandas_TratamientosRowDeleted As Comandas_TratamientosRowChangeEventHandler

        Public Overloads Sub AddComandas_TratamientosRow(ByVal row As Comandas_TratamientosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComandas_TratamientosRow(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comanda As Decimal, ByVal Linea As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Total_Linea As Decimal, ByVal Precio_Para_Desglose As Decimal, ByVal Comprobante_Emitido As Boolean, ByVal Linea_Aparcada As Boolean) As Comandas_TratamientosRow
            Dim rowComandas_TratamientosRow As Comandas_TratamientosRow = CType(Me.NewRow,Comandas_TratamientosRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comanda, Linea, PLU, Descripcion, Unidades, Precio, Total_Linea, Precio_Para_Desglose, Comprobante_Emitido, Linea_Aparcada}
            rowComandas_TratamientosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandas_TratamientosRow)
            Return rowComandas_TratamientosRow
        End Function

        Public Function FindByTipoSalon_BarraNumero_ReferenciaTerminalLinea_ComandaLinea(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comanda As Decimal, ByVal Linea As Decimal) As Comandas_TratamientosRow
            Return CType(Me.Rows.Find(New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comanda, Linea}),Comandas_TratamientosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comandas_TratamientosDataTable = CType(MyBase.Clone,Comandas_TratamientosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comandas_TratamientosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea_Comanda = MyBase.Columns("Linea_Comanda")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
            Me.columnPrecio_Para_Desglose = MyBase.Columns("Precio_Para_Desglose")
            Me.columnComprobante_Emitido = MyBase.Columns("Comprobante_Emitido")
            Me.columnLinea_Aparcada = MyBase.Columns("Linea_Aparcada")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea_Comanda = New Global.System.Data.DataColumn("Linea_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Comanda)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnTotal_Linea = New Global.System.Data.DataColumn("Total_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Linea)
            Me.columnPrecio_Para_Desglose = New Global.System.Data.DataColumn("Precio_Para_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Para_Desglose)
            Me.columnComprobante_Emitido = New Global.System.Data.DataColumn("Comprobante_Emitido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComprobante_Emitido)
            Me.columnLinea_Aparcada = New Global.System.Data.DataColumn("Linea_Aparcada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Aparcada)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipo, Me.columnSalon_Barra, Me.columnNumero_Referencia, Me.columnTerminal, Me.columnLinea_Comanda, Me.columnLinea}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnLinea_Comanda.AllowDBNull = false
            Me.columnNumero_Referencia.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewComandas_TratamientosRow() As Comandas_TratamientosRow
            Return CType(Me.NewRow,Comandas_TratamientosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comandas_TratamientosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comandas_TratamientosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comandas_TratamientosRowChanged(Me, New Comandas_TratamientosRowChangeEvent(CType(e.Row,Comandas_TratamientosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comandas_TratamientosRowChanging(Me, New Comandas_TratamientosRowChangeEvent(CType(e.Row,Comandas_TratamientosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comandas_TratamientosRowDeleted(Me, New Comandas_TratamientosRowChangeEvent(CType(e.Row,Comandas_TratamientosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comandas_TratamientosRowDeleting(Me, New Comandas_TratamientosRowChangeEvent(CType(e.Row,Comandas_TratamientosRow), e.Action))
        End Sub

        Public Sub RemoveComandas_TratamientosRow(ByVal row As Comandas_TratamientosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comandas_TratamientosRow
        Inherits Global.System.Data.DataRow

        Private tableComandas_Tratamientos As Comandas_TratamientosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandas_Tratamientos = CType(Me.Table,Comandas_TratamientosDataTable)
        End Sub

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.Numero_ReferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Referencia' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea_Comanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.Linea_ComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Comanda' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.Linea_ComandaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.LineaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.PrecioColumn) = value
            End Set
        End Property

        Public Property Total_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.Total_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Linea' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.Total_LineaColumn) = value
            End Set
        End Property

        Public Property Precio_Para_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.Precio_Para_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Para_Desglose' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.Precio_Para_DesgloseColumn) = value
            End Set
        End Property

        Public Property Comprobante_Emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.Comprobante_EmitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comprobante_Emitido' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.Comprobante_EmitidoColumn) = value
            End Set
        End Property

        Public Property Linea_Aparcada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Tratamientos.Linea_AparcadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Aparcada' in table 'Comandas_Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Tratamientos.Linea_AparcadaColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Tratamientos.TerminalColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Tratamientos.DescripcionColumn)
        End Function

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Tratamientos.PrecioColumn)
        End Function
    End Class

    Public Class Comandas_TratamientosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comandas_TratamientosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comandas_TratamientosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comandas_TratamientosRow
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

    Partial Public Class Comandas_PagosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Comandas_PagosRow)

        Private columnTipo As Global.System.Data.DataColumn

        Private columnSalon_Barra As Global.System.Data.DataColumn

        Private columnNumero_Referencia As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnHora As Global.System.Data.DataColumn

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnIdPago As Global.System.Data.DataColumn

        Private columnEstado As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnEntregado As Global.System.Data.DataColumn

        Private columnCambio As Global.System.Data.DataColumn

        Private columnMetaInfo As Global.System.Data.DataColumn

        Private columnOrigen As Global.System.Data.DataColumn

        Private columnForma_Pago_Destino As Global.System.Data.DataColumn

        Private columnDevolucion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Comandas_Pagos"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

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

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property IdPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPago
            End Get
        End Property

        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property EntregadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntregado
            End Get
        End Property

        Public ReadOnly Property CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambio
            End Get
        End Property

        Public ReadOnly Property MetaInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaInfo
            End Get
        End Property

        Public ReadOnly Property OrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigen
            End Get
        End Property

        Public ReadOnly Property Forma_Pago_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago_Destino
            End Get
        End Property

        Public ReadOnly Property DevolucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevolucion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Comandas_PagosRow
            Get
                Return CType(Me.Rows(index),Comandas_PagosRow)
            End Get
        End Property

        Public Event Comandas_PagosRowChanging As Comandas_PagosRowChangeEventHandler

        Public Event Comandas_PagosRowChanged As Comandas_PagosRowChangeEventHandler

        Public Event Comandas_PagosRowDeleting As Comandas_PagosRowChangeEventHandler

        Public Event Comandas_PagosRowDeleted As Comandas_PagosRowChangeEventHandler

        Public Overloads Sub AddComandas_PagosRow(ByVal row As Comandas_PagosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComandas_PagosRow(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Hora As Date, ByVal Forma_Pago As Decimal, ByVal Importe As Decimal, ByVal IdPago As String, ByVal Estado As Integer, ByVal Empleado As Decimal, ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByVal MetaInfo As String, ByVal Origen As Integer, ByVal Forma_Pago_Destino As Decimal, ByVal Devolucion As Integer) As Comandas_PagosRow
            Dim rowComandas_PagosRow As Comandas_PagosRow = CType(Me.NewRow,Comandas_PagosRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea, Hora, Forma_Pago, Importe, IdPago, Estado, Empleado, Entregado, Cambio, MetaInfo, Origen, Forma_Pago_Destino, Devolucion}
            rowComandas_PagosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandas_PagosRow)
            Return rowComandas_PagosRow
        End Function

        Public Function FindByTipoSalon_BarraNumero_ReferenciaTerminalLinea(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal) As Comandas_PagosRow
            Return CType(Me.Rows.Find(New Object() {Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea}),Comandas_PagosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Comandas_PagosDataTable = CType(MyBase.Clone,Comandas_PagosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Comandas_PagosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumero_Referencia = MyBase.Columns("Numero_Referencia")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnIdPago = MyBase.Columns("IdPago")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnEntregado = MyBase.Columns("Entregado")
            Me.columnCambio = MyBase.Columns("Cambio")
            Me.columnMetaInfo = MyBase.Columns("MetaInfo")
            Me.columnOrigen = MyBase.Columns("Origen")
            Me.columnForma_Pago_Destino = MyBase.Columns("Forma_Pago_Destino")
            Me.columnDevolucion = MyBase.Columns("Devolucion")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumero_Referencia = New Global.System.Data.DataColumn("Numero_Referencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Referencia)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnIdPago = New Global.System.Data.DataColumn("IdPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPago)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnEntregado = New Global.System.Data.DataColumn("Entregado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntregado)
            Me.columnCambio = New Global.System.Data.DataColumn("Cambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambio)
            Me.columnMetaInfo = New Global.System.Data.DataColumn("MetaInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaInfo)
            Me.columnOrigen = New Global.System.Data.DataColumn("Origen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigen)
            Me.columnForma_Pago_Destino = New Global.System.Data.DataColumn("Forma_Pago_Destino", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago_Destino)
            Me.columnDevolucion = New Global.System.Data.DataColumn("Devolucion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevolucion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipo, Me.columnSalon_Barra, Me.columnNumero_Referencia, Me.columnTerminal, Me.columnLinea}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnNumero_Referencia.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewComandas_PagosRow() As Comandas_PagosRow
            Return CType(Me.NewRow,Comandas_PagosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Comandas_PagosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Comandas_PagosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Comandas_PagosRowChanged(Me, New Comandas_PagosRowChangeEvent(CType(e.Row,Comandas_PagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Comandas_PagosRowChanging(Me, New Comandas_PagosRowChangeEvent(CType(e.Row,Comandas_PagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Comandas_PagosRowDeleted(Me, New Comandas_PagosRowChangeEvent(CType(e.Row,Comandas_PagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Comandas_PagosRowDeleting(Me, New Comandas_PagosRowChangeEvent(CType(e.Row,Comandas_PagosRow), e.Action))
        End Sub

        Public Sub RemoveComandas_PagosRow(ByVal row As Comandas_PagosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Comandas_PagosRow
        Inherits Global.System.Data.DataRow

        Private tableComandas_Pagos As Comandas_PagosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandas_Pagos = CType(Me.Table,Comandas_PagosDataTable)
        End Sub

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.Numero_ReferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Referencia' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.LineaColumn) = value
            End Set
        End Property

        Public Property Hora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.HoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.HoraColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.ImporteColumn) = value
            End Set
        End Property

        Public Property IdPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.IdPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdPago' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.IdPagoColumn) = value
            End Set
        End Property

        Public Property Estado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.EstadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.EstadoColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.EmpleadoColumn) = value
            End Set
        End Property

        Public Property Entregado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.EntregadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entregado' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.EntregadoColumn) = value
            End Set
        End Property

        Public Property Cambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.CambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambio' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.CambioColumn) = value
            End Set
        End Property

        Public Property MetaInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.MetaInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaInfo' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.MetaInfoColumn) = value
            End Set
        End Property

        Public Property Origen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.OrigenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Origen' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.OrigenColumn) = value
            End Set
        End Property

        Public Property Forma_Pago_Destino() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.Forma_Pago_DestinoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago_Destino' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.Forma_Pago_DestinoColumn) = value
            End Set
        End Property

        Public Property Devolucion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableComandas_Pagos.DevolucionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Devolucion' in table 'Comandas_Pagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComandas_Pagos.DevolucionColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Pagos.TerminalColumn)
        End Function

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableComandas_Pagos.Forma_PagoColumn)
        End Function
    End Class

    Public Class Comandas_PagosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Comandas_PagosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Comandas_PagosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Comandas_PagosRow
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

    Partial Public Class Saldos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Saldos_CabeceraRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Saldos_Cabecera"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Saldos_CabeceraRow
            Get
                Return CType(Me.Rows(index),Saldos_CabeceraRow)
            End Get
        End Property

        Public Event Saldos_CabeceraRowChanging As Saldos_CabeceraRowChangeEventHandler

        Public Event Saldos_CabeceraRowChanged As Saldos_CabeceraRowChangeEventHandler

        Public Event Saldos_CabeceraRowDeleting As Saldos_CabeceraRowChangeEventHandler

        Public Event Saldos_CabeceraRowDeleted As Saldos_CabeceraRowChangeEventHandler

        Public Overloads Sub AddSaldos_CabeceraRow(ByVal row As Saldos_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Saldos_CabeceraDataTable = CType(MyBase.Clone,Saldos_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Saldos_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewSaldos_CabeceraRow() As Saldos_CabeceraRow
            Return CType(Me.NewRow,Saldos_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Saldos_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Saldos_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Saldos_CabeceraRowChanged(Me, New Saldos_CabeceraRowChangeEvent(CType(e.Row,Saldos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Saldos_CabeceraRowChanging(Me, New Saldos_CabeceraRowChangeEvent(CType(e.Row,Saldos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Saldos_CabeceraRowDeleted(Me, New Saldos_CabeceraRowChangeEvent(CType(e.Row,Saldos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Saldos_CabeceraRowDeleting(Me, New Saldos_CabeceraRowChangeEvent(CType(e.Row,Saldos_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveSaldos_CabeceraRow(ByVal row As Saldos_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Saldos_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableSaldos_Cabecera As Saldos_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSaldos_Cabecera = CType(Me.Table,Saldos_CabeceraDataTable)
        End Sub
    End Class

    Public Class Saldos_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Saldos_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Saldos_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Saldos_CabeceraRow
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

    Partial Public Class Saldos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Saldos_LineasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Saldos_Lineas"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Saldos_LineasRow
            Get
                Return CType(Me.Rows(index),Saldos_LineasRow)
            End Get
        End Property

        Public Event Saldos_LineasRowChanging As Saldos_LineasRowChangeEventHandler

        Public Event Saldos_LineasRowChanged As Saldos_LineasRowChangeEventHandler

        Public Event Saldos_LineasRowDeleting As Saldos_LineasRowChangeEventHandler

        Public Event Saldos_LineasRowDeleted As Saldos_LineasRowChangeEventHandler

        Public Overloads Sub AddSaldos_LineasRow(ByVal row As Saldos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Saldos_LineasDataTable = CType(MyBase.Clone,Saldos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Saldos_LineasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewSaldos_LineasRow() As Saldos_LineasRow
            Return CType(Me.NewRow,Saldos_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Saldos_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Saldos_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Saldos_LineasRowChanged(Me, New Saldos_LineasRowChangeEvent(CType(e.Row,Saldos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Saldos_LineasRowChanging(Me, New Saldos_LineasRowChangeEvent(CType(e.Row,Saldos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Saldos_LineasRowDeleted(Me, New Saldos_LineasRowChangeEvent(CType(e.Row,Saldos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Saldos_LineasRowDeleting(Me, New Saldos_LineasRowChangeEvent(CType(e.Row,Saldos_LineasRow), e.Action))
        End Sub

        Public Sub RemoveSaldos_LineasRow(ByVal row As Saldos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Saldos_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableSaldos_Lineas As Saldos_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSaldos_Lineas = CType(Me.Table,Saldos_LineasDataTable)
        End Sub
    End Class

    Public Class Saldos_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Saldos_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Saldos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Saldos_LineasRow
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

    Partial Public Class Saldos_PagosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Saldos_PagosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Saldos_Pagos"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Saldos_PagosRow
            Get
                Return CType(Me.Rows(index),Saldos_PagosRow)
            End Get
        End Property

        Public Event Saldos_PagosRowChanging As Saldos_PagosRowChangeEventHandler

        Public Event Saldos_PagosRowChanged As Saldos_PagosRowChangeEventHandler

        Public Event Saldos_PagosRowDeleting As Saldos_PagosRowChangeEventHandler

        Public Event Saldos_PagosRowDeleted As Saldos_PagosRowChangeEventHandler

        Public Overloads Sub AddSaldos_PagosRow(ByVal row As Saldos_PagosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Saldos_PagosDataTable = CType(MyBase.Clone,Saldos_PagosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Saldos_PagosDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewSaldos_PagosRow() As Saldos_PagosRow
            Return CType(Me.NewRow,Saldos_PagosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Saldos_PagosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Saldos_PagosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Saldos_PagosRowChanged(Me, New Saldos_PagosRowChangeEvent(CType(e.Row,Saldos_PagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Saldos_PagosRowChanging(Me, New Saldos_PagosRowChangeEvent(CType(e.Row,Saldos_PagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Saldos_PagosRowDeleted(Me, New Saldos_PagosRowChangeEvent(CType(e.Row,Saldos_PagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Saldos_PagosRowDeleting(Me, New Saldos_PagosRowChangeEvent(CType(e.Row,Saldos_PagosRow), e.Action))
        End Sub

        Public Sub RemoveSaldos_PagosRow(ByVal row As Saldos_PagosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Saldos_PagosRow
        Inherits Global.System.Data.DataRow

        Private tableSaldos_Pagos As Saldos_PagosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSaldos_Pagos = CType(Me.Table,Saldos_PagosDataTable)
        End Sub
    End Class

    Public Class Saldos_PagosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Saldos_PagosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Saldos_PagosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Saldos_PagosRow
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

Namespace DsComandasTableAdapters

    Partial Public Class Comandas_CabeceraTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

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
    End Class

    Partial Public Class Comandas_LineasTableAdapter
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
            Me._commandCollection(0).CommandText = "SELECT Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea, PLU, Descripcion, Unidades, Precio, Suplemento, Total_Sin_Dto_Linea, Dto1_Pct, Dto2_Pct, Dto1_Importe, Dto2_Importe, Dto1_De_Pct, Total_Linea, Departamento, Departamento_Principal, Descripcion_Modificada, Descripcion_Ticket, Descripcion_Display, Descripcion_Cocina, Codigo_IVA, IVA, Empleado, Hora, Invitacion, Linea_Apertura_Auto, Linea_Pax_Auto, Personal, Regalo, Hora_Feliz, Precio_Manual, Dto1_Manual, Dos_Por_Uno, Entrada, No_Imprimir_Ticket_Si_Valor_Cero, Precio_Modificable, Confir_Peso_Importe, No_Avisar_Si_Precio_O_Unid_Cero, Precio_Teorico_Venta, Precio_Sin_Invita, Suplemento_Sin_Invita, Dto1_Pct_Sin_Invita, Dto1_Importe_Sin_Invita, PMC, UPC, PLU_Aux_Combinado, Descripcion_Base, Descripcion_Auxiliar, Departamento_Aux_Combinado, Departamento_Principal_Aux_Combinado, Precio_Teor_Base_Comb, Precio_Teor_Aux_Comb, PMC_Base_Combinado, UPC_Base_Combinado, PMC_Aux_Combinado, UPC_Aux_Combinado, Numero_Proporcion, Uds_Proporcion, PLU_Descontar_Proporcion, Tipo_Venta1, Tipo_Venta2, Tipo_Venta3, Tipo_Agrupacion_General, Imp_Aux, Nivel_Impresion, Uds_Impre_Cocina, Tipo_Desglose, Codigo_Desglose, Codigo_Desglose_Mitad2, PLU_Mitad2, Mitad_Base_Comun, Puntos_PLU, Puntos_Por_x_Importe, Puntos_Regalar_x_Puntos, Total_Puntos_Linea, Puntos_Regalo, Puntos_Regalo_Suplemento, Total_Puntos_Regalo, Listada_Slip, Comprobante_Emitido, Creada_Handy, VieneDeLaDivision, VieneDeLaSeparacion, Rectificada, Tipo_Vip, Linea_Oferta, Tipo_Oferta_Tda, Tipo_Oferta_Tda_Aplicada, Tipo_Articulo_Oferta_Tda, Descrip_Oferta_Tda, Precio_Sin_Oferta_Tda, Dto1_Pct_Sin_Oferta_Tda, Dto1_Importe_Sin_Oferta_Tda, Dto1_De_Pct_Sin_Oferta_Tda, PLU_Oferta, Encargo, Articulo_De_Peso, Tara, Tara_Predefinida, RelacionesPublicas, Consumicion, Tipo_Precio_Cons, Numero_Consumicion, Codigo_Guardarropa, Numero_Percha, Tipo_Bono, Numero_Bono, Numero_Elemento_Bono, Producto_Servicio, Tipo_Recarga, Recarga_HistTerm, Recarga_HistNum, TyC, TyCD1, TyCNombre_D1, TyCDescripcion_D1, TyCD2, TyCNombre_D2, TyCDescripcion_D2, TyCD3, TyCNombre_D3, TyCDescripcion_D3, Rebajas, Temporada, Temporada_Activa, Balanza_Fichero, Obligatoriedad_Menu, Num_Transaccion_Balanza, GUID_Item, GUID_Descuento, Terminal_Destino_Separacion, Motivo_Invitacion, Linea_Aparcada, Es_Proporcion, TextoOfertaEnDescripcion, Vending, Jalsavelnda, Peso_Aproximado, Weblink, Submesa, EmpleadoQueEfectuaLaInvitacion, LinMenuSupSeparadosAuto, LoyaltyId, RegimenIvaForzado FROM dbo.Comandas_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Comandas_Lineas"
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Salon_Barra", "Salon_Barra")
            tableMapping.ColumnMappings.Add("Numero_Referencia", "Numero_Referencia")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("PLU", "PLU")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Suplemento", "Suplemento")
            tableMapping.ColumnMappings.Add("Total_Sin_Dto_Linea", "Total_Sin_Dto_Linea")
            tableMapping.ColumnMappings.Add("Dto1_Pct", "Dto1_Pct")
            tableMapping.ColumnMappings.Add("Dto2_Pct", "Dto2_Pct")
            tableMapping.ColumnMappings.Add("Dto1_Importe", "Dto1_Importe")
            tableMapping.ColumnMappings.Add("Dto2_Importe", "Dto2_Importe")
            tableMapping.ColumnMappings.Add("Dto1_De_Pct", "Dto1_De_Pct")
            tableMapping.ColumnMappings.Add("Total_Linea", "Total_Linea")
            tableMapping.ColumnMappings.Add("Departamento", "Departamento")
            tableMapping.ColumnMappings.Add("Departamento_Principal", "Departamento_Principal")
            tableMapping.ColumnMappings.Add("Descripcion_Modificada", "Descripcion_Modificada")
            tableMapping.ColumnMappings.Add("Descripcion_Ticket", "Descripcion_Ticket")
            tableMapping.ColumnMappings.Add("Descripcion_Display", "Descripcion_Display")
            tableMapping.ColumnMappings.Add("Descripcion_Cocina", "Descripcion_Cocina")
            tableMapping.ColumnMappings.Add("Codigo_IVA", "Codigo_IVA")
            tableMapping.ColumnMappings.Add("IVA", "IVA")
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("Hora", "Hora")
            tableMapping.ColumnMappings.Add("Invitacion", "Invitacion")
            tableMapping.ColumnMappings.Add("Linea_Apertura_Auto", "Linea_Apertura_Auto")
            tableMapping.ColumnMappings.Add("Linea_Pax_Auto", "Linea_Pax_Auto")
            tableMapping.ColumnMappings.Add("Personal", "Personal")
            tableMapping.ColumnMappings.Add("Regalo", "Regalo")
            tableMapping.ColumnMappings.Add("Hora_Feliz", "Hora_Feliz")
            tableMapping.ColumnMappings.Add("Precio_Manual", "Precio_Manual")
            tableMapping.ColumnMappings.Add("Dto1_Manual", "Dto1_Manual")
            tableMapping.ColumnMappings.Add("Dos_Por_Uno", "Dos_Por_Uno")
            tableMapping.ColumnMappings.Add("Entrada", "Entrada")
            tableMapping.ColumnMappings.Add("No_Imprimir_Ticket_Si_Valor_Cero", "No_Imprimir_Ticket_Si_Valor_Cero")
            tableMapping.ColumnMappings.Add("Precio_Modificable", "Precio_Modificable")
            tableMapping.ColumnMappings.Add("Confir_Peso_Importe", "Confir_Peso_Importe")
            tableMapping.ColumnMappings.Add("No_Avisar_Si_Precio_O_Unid_Cero", "No_Avisar_Si_Precio_O_Unid_Cero")
            tableMapping.ColumnMappings.Add("Precio_Teorico_Venta", "Precio_Teorico_Venta")
            tableMapping.ColumnMappings.Add("Precio_Sin_Invita", "Precio_Sin_Invita")
            tableMapping.ColumnMappings.Add("Suplemento_Sin_Invita", "Suplemento_Sin_Invita")
            tableMapping.ColumnMappings.Add("Dto1_Pct_Sin_Invita", "Dto1_Pct_Sin_Invita")
            tableMapping.ColumnMappings.Add("Dto1_Importe_Sin_Invita", "Dto1_Importe_Sin_Invita")
            tableMapping.ColumnMappings.Add("PMC", "PMC")
            tableMapping.ColumnMappings.Add("UPC", "UPC")
            tableMapping.ColumnMappings.Add("PLU_Aux_Combinado", "PLU_Aux_Combinado")
            tableMapping.ColumnMappings.Add("Descripcion_Base", "Descripcion_Base")
            tableMapping.ColumnMappings.Add("Descripcion_Auxiliar", "Descripcion_Auxiliar")
            tableMapping.ColumnMappings.Add("Departamento_Aux_Combinado", "Departamento_Aux_Combinado")
            tableMapping.ColumnMappings.Add("Departamento_Principal_Aux_Combinado", "Departamento_Principal_Aux_Combinado")
            tableMapping.ColumnMappings.Add("Precio_Teor_Base_Comb", "Precio_Teor_Base_Comb")
            tableMapping.ColumnMappings.Add("Precio_Teor_Aux_Comb", "Precio_Teor_Aux_Comb")
            tableMapping.ColumnMappings.Add("PMC_Base_Combinado", "PMC_Base_Combinado")
            tableMapping.ColumnMappings.Add("UPC_Base_Combinado", "UPC_Base_Combinado")
            tableMapping.ColumnMappings.Add("PMC_Aux_Combinado", "PMC_Aux_Combinado")
            tableMapping.ColumnMappings.Add("UPC_Aux_Combinado", "UPC_Aux_Combinado")
            tableMapping.ColumnMappings.Add("Numero_Proporcion", "Numero_Proporcion")
            tableMapping.ColumnMappings.Add("Uds_Proporcion", "Uds_Proporcion")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion", "PLU_Descontar_Proporcion")
            tableMapping.ColumnMappings.Add("Tipo_Venta1", "Tipo_Venta1")
            tableMapping.ColumnMappings.Add("Tipo_Venta2", "Tipo_Venta2")
            tableMapping.ColumnMappings.Add("Tipo_Venta3", "Tipo_Venta3")
            tableMapping.ColumnMappings.Add("Tipo_Agrupacion_General", "Tipo_Agrupacion_General")
            tableMapping.ColumnMappings.Add("Imp_Aux", "Imp_Aux")
            tableMapping.ColumnMappings.Add("Nivel_Impresion", "Nivel_Impresion")
            tableMapping.ColumnMappings.Add("Uds_Impre_Cocina", "Uds_Impre_Cocina")
            tableMapping.ColumnMappings.Add("Tipo_Desglose", "Tipo_Desglose")
            tableMapping.ColumnMappings.Add("Codigo_Desglose", "Codigo_Desglose")
            tableMapping.ColumnMappings.Add("Codigo_Desglose_Mitad2", "Codigo_Desglose_Mitad2")
            tableMapping.ColumnMappings.Add("PLU_Mitad2", "PLU_Mitad2")
            tableMapping.ColumnMappings.Add("Mitad_Base_Comun", "Mitad_Base_Comun")
            tableMapping.ColumnMappings.Add("Puntos_PLU", "Puntos_PLU")
            tableMapping.ColumnMappings.Add("Puntos_Por_x_Importe", "Puntos_Por_x_Importe")
            tableMapping.ColumnMappings.Add("Puntos_Regalar_x_Puntos", "Puntos_Regalar_x_Puntos")
            tableMapping.ColumnMappings.Add("Total_Puntos_Linea", "Total_Puntos_Linea")
            tableMapping.ColumnMappings.Add("Puntos_Regalo", "Puntos_Regalo")
            tableMapping.ColumnMappings.Add("Puntos_Regalo_Suplemento", "Puntos_Regalo_Suplemento")
            tableMapping.ColumnMappings.Add("Total_Puntos_Regalo", "Total_Puntos_Regalo")
            tableMapping.ColumnMappings.Add("Listada_Slip", "Listada_Slip")
            tableMapping.ColumnMappings.Add("Comprobante_Emitido", "Comprobante_Emitido")
            tableMapping.ColumnMappings.Add("Creada_Handy", "Creada_Handy")
            tableMapping.ColumnMappings.Add("VieneDeLaDivision", "VieneDeLaDivision")
            tableMapping.ColumnMappings.Add("VieneDeLaSeparacion", "VieneDeLaSeparacion")
            tableMapping.ColumnMappings.Add("Rectificada", "Rectificada")
            tableMapping.ColumnMappings.Add("Tipo_Vip", "Tipo_Vip")
            tableMapping.ColumnMappings.Add("Linea_Oferta", "Linea_Oferta")
            tableMapping.ColumnMappings.Add("Tipo_Oferta_Tda", "Tipo_Oferta_Tda")
            tableMapping.ColumnMappings.Add("Tipo_Oferta_Tda_Aplicada", "Tipo_Oferta_Tda_Aplicada")
            tableMapping.ColumnMappings.Add("Tipo_Articulo_Oferta_Tda", "Tipo_Articulo_Oferta_Tda")
            tableMapping.ColumnMappings.Add("Descrip_Oferta_Tda", "Descrip_Oferta_Tda")
            tableMapping.ColumnMappings.Add("Precio_Sin_Oferta_Tda", "Precio_Sin_Oferta_Tda")
            tableMapping.ColumnMappings.Add("Dto1_Pct_Sin_Oferta_Tda", "Dto1_Pct_Sin_Oferta_Tda")
            tableMapping.ColumnMappings.Add("Dto1_Importe_Sin_Oferta_Tda", "Dto1_Importe_Sin_Oferta_Tda")
            tableMapping.ColumnMappings.Add("Dto1_De_Pct_Sin_Oferta_Tda", "Dto1_De_Pct_Sin_Oferta_Tda")
            tableMapping.ColumnMappings.Add("PLU_Oferta", "PLU_Oferta")
            tableMapping.ColumnMappings.Add("Encargo", "Encargo")
            tableMapping.ColumnMappings.Add("Articulo_De_Peso", "Articulo_De_Peso")
            tableMapping.ColumnMappings.Add("Tara", "Tara")
            tableMapping.ColumnMappings.Add("Tara_Predefinida", "Tara_Predefinida")
            tableMapping.ColumnMappings.Add("RelacionesPublicas", "RelacionesPublicas")
            tableMapping.ColumnMappings.Add("Consumicion", "Consumicion")
            tableMapping.ColumnMappings.Add("Tipo_Precio_Cons", "Tipo_Precio_Cons")
            tableMapping.ColumnMappings.Add("Numero_Consumicion", "Numero_Consumicion")
            tableMapping.ColumnMappings.Add("Codigo_Guardarropa", "Codigo_Guardarropa")
            tableMapping.ColumnMappings.Add("Numero_Percha", "Numero_Percha")
            tableMapping.ColumnMappings.Add("Tipo_Bono", "Tipo_Bono")
            tableMapping.ColumnMappings.Add("Numero_Bono", "Numero_Bono")
            tableMapping.ColumnMappings.Add("Numero_Elemento_Bono", "Numero_Elemento_Bono")
            tableMapping.ColumnMappings.Add("Producto_Servicio", "Producto_Servicio")
            tableMapping.ColumnMappings.Add("Tipo_Recarga", "Tipo_Recarga")
            tableMapping.ColumnMappings.Add("Recarga_HistTerm", "Recarga_HistTerm")
            tableMapping.ColumnMappings.Add("Recarga_HistNum", "Recarga_HistNum")
            tableMapping.ColumnMappings.Add("TyC", "TyC")
            tableMapping.ColumnMappings.Add("TyCD1", "TyCD1")
            tableMapping.ColumnMappings.Add("TyCNombre_D1", "TyCNombre_D1")
            tableMapping.ColumnMappings.Add("TyCDescripcion_D1", "TyCDescripcion_D1")
            tableMapping.ColumnMappings.Add("TyCD2", "TyCD2")
            tableMapping.ColumnMappings.Add("TyCNombre_D2", "TyCNombre_D2")
            tableMapping.ColumnMappings.Add("TyCDescripcion_D2", "TyCDescripcion_D2")
            tableMapping.ColumnMappings.Add("TyCD3", "TyCD3")
            tableMapping.ColumnMappings.Add("TyCNombre_D3", "TyCNombre_D3")
            tableMapping.ColumnMappings.Add("TyCDescripcion_D3", "TyCDescripcion_D3")
            tableMapping.ColumnMappings.Add("Rebajas", "Rebajas")
            tableMapping.ColumnMappings.Add("Temporada", "Temporada")
            tableMapping.ColumnMappings.Add("Temporada_Activa", "Temporada_Activa")
            tableMapping.ColumnMappings.Add("Balanza_Fichero", "Balanza_Fichero")
            tableMapping.ColumnMappings.Add("Obligatoriedad_Menu", "Obligatoriedad_Menu")
            tableMapping.ColumnMappings.Add("Num_Transaccion_Balanza", "Num_Transaccion_Balanza")
            tableMapping.ColumnMappings.Add("GUID_Item", "GUID_Item")
            tableMapping.ColumnMappings.Add("GUID_Descuento", "GUID_Descuento")
            tableMapping.ColumnMappings.Add("Terminal_Destino_Separacion", "Terminal_Destino_Separacion")
            tableMapping.ColumnMappings.Add("Motivo_Invitacion", "Motivo_Invitacion")
            tableMapping.ColumnMappings.Add("Linea_Aparcada", "Linea_Aparcada")
            tableMapping.ColumnMappings.Add("Es_Proporcion", "Es_Proporcion")
            tableMapping.ColumnMappings.Add("TextoOfertaEnDescripcion", "TextoOfertaEnDescripcion")
            tableMapping.ColumnMappings.Add("Vending", "Vending")
            tableMapping.ColumnMappings.Add("Jalsavelnda", "Jalsavelnda")
            tableMapping.ColumnMappings.Add("Peso_Aproximado", "Peso_Aproximado")
            tableMapping.ColumnMappings.Add("Weblink", "Weblink")
            tableMapping.ColumnMappings.Add("Submesa", "Submesa")
            tableMapping.ColumnMappings.Add("EmpleadoQueEfectuaLaInvitacion", "EmpleadoQueEfectuaLaInvitacion")
            tableMapping.ColumnMappings.Add("LinMenuSupSeparadosAuto", "LinMenuSupSeparadosAuto")
            tableMapping.ColumnMappings.Add("LoyaltyId", "LoyaltyId")
            tableMapping.ColumnMappings.Add("RegimenIvaForzado", "RegimenIvaForzado")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Comandas_Lineas] WHERE (([Tipo] = @Original_Tipo) AND ([Salon_Barra] = @Original_Salon_Barra) AND ([Numero_Referencia] = @Original_Numero_Referencia) AND ([Terminal] = @Original_Terminal) AND ([Linea] = @Original_Linea) AND ([PLU] = @Original_PLU) AND ([Descripcion] = @Original_Descripcion) AND ([Unidades] = @Original_Unidades) AND ([Precio] = @Original_Precio) AND ([Suplemento] = @Original_Suplemento) AND ([Total_Sin_Dto_Linea] = @Original_Total_Sin_Dto_Linea) AND ([Dto1_Pct] = @Original_Dto1_Pct) AND ([Dto2_Pct] = @Original_Dto2_Pct) AND ([Dto1_Importe] = @Original_Dto1_Importe) AND ([Dto2_Importe] = @Original_Dto2_Importe) AND ([Dto1_De_Pct] = @Original_Dto1_De_Pct) AND ([Total_Linea] = @Original_Total_Linea) AND ([Departamento] = @Original_Departamento) AND ([Departamento_Principal] = @Original_Departamento_Principal) AND ([Descripcion_Modificada] = @Original_Descripcion_Modificada) AND ([Descripcion_Ticket] = @Original_Descripcion_Ticket) AND ([Descripcion_Display] = @Original_Descripcion_Display) AND ([Descripcion_Cocina] = @Original_Descripcion_Cocina) AND ([Codigo_IVA] = @Original_Codigo_IVA) AND ([IVA] = @Original_IVA) AND ([Empleado] = @Original_Empleado) AND ([Hora] = @Original_Hora) AND ([Invitacion] = @Original_Invitacion) AND ([Linea_Apertura_Auto] = @Original_Linea_Apertura_Auto) AND ([Linea_Pax_Auto] = @Original_Linea_Pax_Auto) AND ([Personal] = @Original_Personal) AND ([Regalo] = @Original_Regalo) AND ([Hora_Feliz] = @Original_Hora_Feliz) AND ([Precio_Manual] = @Original_Precio_Manual) AND ([Dto1_Manual] = @Original_Dto1_Manual) AND ([Dos_Por_Uno] = @Original_Dos_Por_Uno) AND ([Entrada] = @Original_Entrada) AND ([No_Imprimir_Ticket_Si_Valor_Cero] = @Original_No_Imprimir_Ticket_Si_Valor_Cero) AND ([Precio_Modificable] = @Original_Precio_Modificable) AND ([Confir_Peso_Importe] = @Original_Confir_Peso_Importe) AND ([No_Avisar_Si_Precio_O_Unid_Cero] = @Original_No_Avisar_Si_Precio_O_Unid_Cero) AND ([Precio_Teorico_Venta] = @Original_Precio_Teorico_Venta) AND ([Precio_Sin_Invita] = @Original_Precio_Sin_Invita) AND ([Suplemento_Sin_Invita] = @Original_Suplemento_Sin_Invita) AND ([Dto1_Pct_Sin_Invita] = @Original_Dto1_Pct_Sin_Invita) AND ([Dto1_Importe_Sin_Invita] = @Original_Dto1_Importe_Sin_Invita) AND ([PMC] = @Original_PMC) AND ([UPC] = @Original_UPC) AND ([PLU_Aux_Combinado] = @Original_PLU_Aux_Combinado) AND ([Descripcion_Base] = @Original_Descripcion_Base) AND ([Descripcion_Auxiliar] = @Original_Descripcion_Auxiliar) AND ([Departamento_Aux_Combinado] = @Original_Departamento_Aux_Combinado) AND ([Departamento_Principal_Aux_Combinado] = @Original_Departamento_Principal_Aux_Combinado) AND ([Precio_Teor_Base_Comb] = @Original_Precio_Teor_Base_Comb) AND ([Precio_Teor_Aux_Comb] = @Original_Precio_Teor_Aux_Comb) AND ([PMC_Base_Combinado] = @Original_PMC_Base_Combinado) AND ([UPC_Base_Combinado] = @Original_UPC_Base_Combinado) AND ([PMC_Aux_Combinado] = @Original_PMC_Aux_Combinado) AND ([UPC_Aux_Combinado] = @Original_UPC_Aux_Combinado) AND ([Numero_Proporcion] = @Original_Numero_Proporcion) AND ([Uds_Proporcion] = @Original_Uds_Proporcion) AND ([PLU_Descontar_Proporcion] = @Original_PLU_Descontar_Proporcion) AND ([Tipo_Venta1] = @Original_Tipo_Venta1) AND ([Tipo_Venta2] = @Original_Tipo_Venta2) AND ([Tipo_Venta3] = @Original_Tipo_Venta3) AND ([Tipo_Agrupacion_General] = @Original_Tipo_Agrupacion_General) AND ([Imp_Aux] = @Original_Imp_Aux) AND ([Nivel_Impresion] = @Original_Nivel_Impresion) AND ([Uds_Impre_Cocina] = @Original_Uds_Impre_Cocina) AND ([Tipo_Desglose] = @Original_Tipo_Desglose) AND ([Codigo_Desglose] = @Original_Codigo_Desglose) AND ([Codigo_Desglose_Mitad2] = @Original_Codigo_Desglose_Mitad2) AND ([PLU_Mitad2] = @Original_PLU_Mitad2) AND ([Mitad_Base_Comun] = @Original_Mitad_Base_Comun) AND ([Puntos_PLU] = @Original_Puntos_PLU) AND ([Puntos_Por_x_Importe] = @Original_Puntos_Por_x_Importe) AND ([Puntos_Regalar_x_Puntos] = @Original_Puntos_Regalar_x_Puntos) AND ([Total_Puntos_Linea] = @Original_Total_Puntos_Linea) AND ([Puntos_Regalo] = @Original_Puntos_Regalo) AND ([Puntos_Regalo_Suplemento] = @Original_Puntos_Regalo_Suplemento) AND ([Total_Puntos_Regalo] = @Original_Total_Puntos_Regalo) AND ([Listada_Slip] = @Original_Listada_Slip) AND ([Comprobante_Emitido] = @Original_Comprobante_Emitido) AND ([Creada_Handy] = @Original_Creada_Handy) AND ([VieneDeLaDivision] = @Original_VieneDeLaDivision) AND ([VieneDeLaSeparacion] = @Original_VieneDeLaSeparacion) AND ([Rectificada] = @Original_Rectificada) AND ([Tipo_Vip] = @Original_Tipo_Vip) AND ([Linea_Oferta] = @Original_Linea_Oferta) AND ([Tipo_Oferta_Tda] = @Original_Tipo_Oferta_Tda) AND ([Tipo_Oferta_Tda_Aplicada] = @Original_Tipo_Oferta_Tda_Aplicada) AND ([Tipo_Articulo_Oferta_Tda] = @Original_Tipo_Articulo_Oferta_Tda) AND ([Descrip_Oferta_Tda] = @Original_Descrip_Oferta_Tda) AND ([Precio_Sin_Oferta_Tda] = @Original_Precio_Sin_Oferta_Tda) AND ([Dto1_Pct_Sin_Oferta_Tda] = @Original_Dto1_Pct_Sin_Oferta_Tda) AND ([Dto1_Importe_Sin_Oferta_Tda] = @Original_Dto1_Importe_Sin_Oferta_Tda) AND ([Dto1_De_Pct_Sin_Oferta_Tda] = @Original_Dto1_De_Pct_Sin_Oferta_Tda) AND ([PLU_Oferta] = @Original_PLU_Oferta) AND ([Encargo] = @Original_Encargo) AND ([Articulo_De_Peso] = @Original_Articulo_De_Peso) AND ([Tara] = @Original_Tara) AND ([Tara_Predefinida] = @Original_Tara_Predefinida) AND ([RelacionesPublicas] = @Original_RelacionesPublicas) AND ([Consumicion] = @Original_Consumicion) AND ([Tipo_Precio_Cons] = @Original_Tipo_Precio_Cons) AND ([Numero_Consumicion] = @Original_Numero_Consumicion) AND ([Codigo_Guardarropa] = @Original_Codigo_Guardarropa) AND ([Numero_Percha] = @Original_Numero_Percha) AND ([Tipo_Bono] = @Original_Tipo_Bono) AND ([Numero_Bono] = @Original_Numero_Bono) AND ([Numero_Elemento_Bono] = @Original_Numero_Elemento_Bono) AND ([Producto_Servicio] = @Original_Producto_Servicio) AND ([Tipo_Recarga] = @Original_Tipo_Recarga) AND ([Recarga_HistTerm] = @Original_Recarga_HistTerm) AND ([Recarga_HistNum] = @Original_Recarga_HistNum) AND ([TyC] = @Original_TyC) AND ([TyCD1] = @Original_TyCD1) AND ([TyCNombre_D1] = @Original_TyCNombre_D1) AND ([TyCDescripcion_D1] = @Original_TyCDescripcion_D1) AND ([TyCD2] = @Original_TyCD2) AND ([TyCNombre_D2] = @Original_TyCNombre_D2) AND ([TyCDescripcion_D2] = @Original_TyCDescripcion_D2) AND ([TyCD3] = @Original_TyCD3) AND ([TyCNombre_D3] = @Original_TyCNombre_D3) AND ([TyCDescripcion_D3] = @Original_TyCDescripcion_D3) AND ([Rebajas] = @Original_Rebajas) AND ([Temporada] = @Original_Temporada) AND ([Temporada_Activa] = @Original_Temporada_Activa) AND ([Balanza_Fichero] = @Original_Balanza_Fichero) AND ([Obligatoriedad_Menu] = @Original_Obligatoriedad_Menu) AND ([Num_Transaccion_Balanza] = @Original_Num_Transaccion_Balanza) AND ([GUID_Item] = @Original_GUID_Item) AND ([GUID_Descuento] = @Original_GUID_Descuento) AND ([Terminal_Destino_Separacion] = @Original_Terminal_Destino_Separacion) AND ([Motivo_Invitacion] = @Original_Motivo_Invitacion) AND ([Linea_Aparcada] = @Original_Linea_Aparcada) AND ([Es_Proporcion] = @Original_Es_Proporcion) AND ([TextoOfertaEnDescripcion] = @Original_TextoOfertaEnDescripcion) AND ([Vending] = @Original_Vending) AND ([Jalsavelnda] = @Original_Jalsavelnda) AND ([Peso_Aproximado] = @Original_Peso_Aproximado) AND ([Weblink] = @Original_Weblink) AND ([Submesa] = @Original_Submesa) AND ([EmpleadoQueEfectuaLaInvitacion] = @Original_EmpleadoQueEfectuaLaInvitacion) AND ([LinMenuSupSeparadosAuto] = @Original_LinMenuSupSeparadosAuto) AND ([LoyaltyId] = @Original_LoyaltyId) AND ([RegimenIvaForzado] = @Original_RegimenIvaForzado))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Referencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Sin_Dto_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Sin_Dto_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1_Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Pct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2_Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto2_Pct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto2_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1_De_Pct", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_De_Pct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento_Principal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Principal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Modificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modificada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Apertura_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Apertura_Auto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Pax_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Pax_Auto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Feliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Manual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Manual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dos_Por_Uno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dos_Por_Uno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Modificable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Modificable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Confir_Peso_Importe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Confir_Peso_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Teorico_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Teorico_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Sin_Invita", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Sin_Invita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento_Sin_Invita", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento_Sin_Invita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1_Pct_Sin_Invita", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Pct_Sin_Invita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1_Importe_Sin_Invita", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Importe_Sin_Invita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Aux_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Aux_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Base", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Auxiliar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Auxiliar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento_Aux_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Aux_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento_Principal_Aux_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Principal_Aux_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Teor_Base_Comb", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Teor_Base_Comb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Teor_Aux_Comb", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Teor_Aux_Comb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC_Base_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMC_Base_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC_Base_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPC_Base_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC_Aux_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMC_Aux_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC_Aux_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPC_Aux_Combinado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Uds_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Venta1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Venta1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Venta2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Venta2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Venta3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Venta3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Agrupacion_General", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Agrupacion_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aux", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nivel_Impresion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nivel_Impresion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Impre_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Desglose_Mitad2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Desglose_Mitad2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Mitad2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Mitad2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mitad_Base_Comun", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mitad_Base_Comun", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Por_x_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Por_x_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Regalar_x_Puntos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Regalar_x_Puntos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Puntos_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Puntos_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Regalo_Suplemento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Regalo_Suplemento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Puntos_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Puntos_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Listada_Slip", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Listada_Slip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Creada_Handy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Creada_Handy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VieneDeLaDivision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaDivision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VieneDeLaSeparacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaSeparacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Rectificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rectificada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Vip", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Vip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Oferta_Tda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_Tda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Oferta_Tda_Aplicada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_Tda_Aplicada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Articulo_Oferta_Tda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Articulo_Oferta_Tda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descrip_Oferta_Tda", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrip_Oferta_Tda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Sin_Oferta_Tda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Sin_Oferta_Tda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1_Pct_Sin_Oferta_Tda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Pct_Sin_Oferta_Tda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1_Importe_Sin_Oferta_Tda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Importe_Sin_Oferta_Tda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1_De_Pct_Sin_Oferta_Tda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_De_Pct_Sin_Oferta_Tda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Oferta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Encargo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Encargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_De_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_De_Peso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tara", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tara", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tara_Predefinida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tara_Predefinida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RelacionesPublicas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelacionesPublicas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Consumicion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumicion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Cons", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Cons", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Consumicion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Consumicion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Guardarropa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Guardarropa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Percha", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Percha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Bono", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Bono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Bono", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Bono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Elemento_Bono", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Elemento_Bono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Producto_Servicio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Producto_Servicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Recarga", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Recarga", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recarga_HistTerm", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recarga_HistTerm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recarga_HistNum", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recarga_HistNum", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyCD1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCD1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyCNombre_D1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCNombre_D1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyCDescripcion_D1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCDescripcion_D1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyCD2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCD2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyCNombre_D2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCNombre_D2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyCDescripcion_D2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCDescripcion_D2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyCD3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCD3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyCNombre_D3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCNombre_D3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyCDescripcion_D3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCDescripcion_D3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Rebajas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rebajas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Temporada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Temporada_Activa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Activa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Balanza_Fichero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Balanza_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Obligatoriedad_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatoriedad_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Transaccion_Balanza", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Transaccion_Balanza", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID_Item", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID_Descuento", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Descuento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Destino_Separacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal_Destino_Separacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo_Invitacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Invitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Es_Proporcion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TextoOfertaEnDescripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoOfertaEnDescripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Vending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Jalsavelnda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jalsavelnda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peso_Aproximado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peso_Aproximado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Weblink", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Weblink", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Submesa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EmpleadoQueEfectuaLaInvitacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmpleadoQueEfectuaLaInvitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinMenuSupSeparadosAuto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinMenuSupSeparadosAuto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LoyaltyId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LoyaltyId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegimenIvaForzado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenIvaForzado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Comandas_Lineas] ([Tipo], [Salon_Barra], [Numero_Referencia], [Terminal], [Linea], [PLU], [Descripcion], [Unidades], [Precio], [Suplemento], [Total_Sin_Dto_Linea], [Dto1_Pct], [Dto2_Pct], [Dto1_Importe], [Dto2_Importe], [Dto1_De_Pct], [Total_Linea], [Departamento], [Departamento_Principal], [Descripcion_Modificada], [Descripcion_Ticket], [Descripcion_Display], [Descripcion_Cocina], [Codigo_IVA], [IVA], [Empleado], [Hora], [Invitacion], [Linea_Apertura_Auto], [Linea_Pax_Auto], [Personal], [Regalo], [Hora_Feliz], [Precio_Manual], [Dto1_Manual], [Dos_Por_Uno], [Entrada], [No_Imprimir_Ticket_Si_Valor_Cero], [Precio_Modificable], [Confir_Peso_Importe], [No_Avisar_Si_Precio_O_Unid_Cero], [Precio_Teorico_Venta], [Precio_Sin_Invita], [Suplemento_Sin_Invita], [Dto1_Pct_Sin_Invita], [Dto1_Importe_Sin_Invita], [PMC], [UPC], [PLU_Aux_Combinado], [Descripcion_Base], [Descripcion_Auxiliar], [Departamento_Aux_Combinado], [Departamento_Principal_Aux_Combinado], [Precio_Teor_Base_Comb], [Precio_Teor_Aux_Comb], [PMC_Base_Combinado], [UPC_Base_Combinado], [PMC_Aux_Combinado], [UPC_Aux_Combinado], [Numero_Proporcion], [Uds_Proporcion], [PLU_Descontar_Proporcion], [Tipo_Venta1], [Tipo_Venta2], [Tipo_Venta3], [Tipo_Agrupacion_General], [Imp_Aux], [Nivel_Impresion], [Uds_Impre_Cocina], [Tipo_Desglose], [Codigo_Desglose], [Codigo_Desglose_Mitad2], [PLU_Mitad2], [Mitad_Base_Comun], [Puntos_PLU], [Puntos_Por_x_Importe], [Puntos_Regalar_x_Puntos], [Total_Puntos_Linea], [Puntos_Regalo], [Puntos_Regalo_Suplemento], [Total_Puntos_Regalo], [Listada_Slip], [Comprobante_Emitido], [Creada_Handy], [VieneDeLaDivision], [VieneDeLaSeparacion], [Rectificada], [Tipo_Vip], [Linea_Oferta], [Tipo_Oferta_Tda], [Tipo_Oferta_Tda_Aplicada], [Tipo_Articulo_Oferta_Tda], [Descrip_Oferta_Tda], [Precio_Sin_Oferta_Tda], [Dto1_Pct_Sin_Oferta_Tda], [Dto1_Importe_Sin_Oferta_Tda], [Dto1_De_Pct_Sin_Oferta_Tda], [PLU_Oferta], [Encargo], [Articulo_De_Peso], [Tara], [Tara_Predefinida], [RelacionesPublicas], [Consumicion], [Tipo_Precio_Cons], [Numero_Consumicion], [Codigo_Guardarropa], [Numero_Percha], [Tipo_Bono], [Numero_Bono], [Numero_Elemento_Bono], [Producto_Servicio], [Tipo_Recarga], [Recarga_HistTerm], [Recarga_HistNum], [TyC], [TyCD1], [TyCNombre_D1], [TyCDescripcion_D1], [TyCD2], [TyCNombre_D2], [TyCDescripcion_D2], [TyCD3], [TyCNombre_D3], [TyCDescripcion_D3], [Rebajas], [Temporada], [Temporada_Activa], [Balanza_Fichero], [Obligatoriedad_Menu], [Num_Transaccion_Balanza], [GUID_Item], [GUID_Descuento], [Terminal_Destino_Separacion], [Motivo_Invitacion], [Linea_Aparcada], [Es_Proporcion], [TextoOfertaEnDescripcion], [Vending], [Jalsavelnda], [Peso_Aproximado], [Weblink], [Submesa], [EmpleadoQueEfectuaLaInvitacion], [LinMenuSupSeparadosAuto], [LoyaltyId], [RegimenIvaForzado]) VALUES (@Tipo, @Salon_Barra, @Numero_Referencia, @Terminal, @Linea, @PLU, @Descripcion, @Unidades, @Precio, @Suplemento, @Total_Sin_Dto_Linea, @Dto1_Pct, @Dto2_Pct, @Dto1_Importe, @Dto2_Importe, @Dto1_De_Pct, @Total_Linea, @Departamento, @Departamento_Principal, @Descripcion_Modificada, @Descripcion_Ticket, @Descripcion_Display, @Descripcion_Cocina, @Codigo_IVA, @IVA, @Empleado, @Hora, @Invitacion, @Linea_Apertura_Auto, @Linea_Pax_Auto, @Personal, @Regalo, @Hora_Feliz, @Precio_Manual, @Dto1_Manual, @Dos_Por_Uno, @Entrada, @No_Imprimir_Ticket_Si_Valor_Cero, @Precio_Modificable, @Confir_Peso_Importe, @No_Avisar_Si_Precio_O_Unid_Cero, @Precio_Teorico_Venta, @Precio_Sin_Invita, @Suplemento_Sin_Invita, @Dto1_Pct_Sin_Invita, @Dto1_Importe_Sin_Invita, @PMC, @UPC, @PLU_Aux_Combinado, @Descripcion_Base, @Descripcion_Auxiliar, @Departamento_Aux_Combinado, @Departamento_Principal_Aux_Combinado, @Precio_Teor_Base_Comb, @Precio_Teor_Aux_Comb, @PMC_Base_Combinado, @UPC_Base_Combinado, @PMC_Aux_Combinado, @UPC_Aux_Combinado, @Numero_Proporcion, @Uds_Proporcion, @PLU_Descontar_Proporcion, @Tipo_Venta1, @Tipo_Venta2, @Tipo_Venta3, @Tipo_Agrupacion_General, @Imp_Aux, @Nivel_Impresion, @Uds_Impre_Cocina, @Tipo_Desglose, @Codigo_Desglose, @Codigo_Desglose_Mitad2, @PLU_Mitad2, @Mitad_Base_Comun, @Puntos_PLU, @Puntos_Por_x_Importe, @Puntos_Regalar_x_Puntos, @Total_Puntos_Linea, @Puntos_Regalo, @Puntos_Regalo_Suplemento, @Total_Puntos_Regalo, @Listada_Slip, @Comprobante_Emitido, @Creada_Handy, @VieneDeLaDivision, @VieneDeLaSeparacion, @Rectificada, @Tipo_Vip, @Linea_Oferta, @Tipo_Oferta_Tda, @Tipo_Oferta_Tda_Aplicada, @Tipo_Articulo_Oferta_Tda, @Descrip_Oferta_Tda, @Precio_Sin_Oferta_Tda, @Dto1_Pct_Sin_Oferta_Tda, @Dto1_Importe_Sin_Oferta_Tda, @Dto1_De_Pct_Sin_Oferta_Tda, @PLU_Oferta, @Encargo, @Articulo_De_Peso, @Tara, @Tara_Predefinida, @RelacionesPublicas, @Consumicion, @Tipo_Precio_Cons, @Numero_Consumicion, @Codigo_Guardarropa, @Numero_Percha, @Tipo_Bono, @Numero_Bono, @Numero_Elemento_Bono, @Producto_Servicio, @Tipo_Recarga, @Recarga_HistTerm, @Recarga_HistNum, @TyC, @TyCD1, @TyCNombre_D1, @TyCDescripcion_D1, @TyCD2, @TyCNombre_D2, @TyCDescripcion_D2, @TyCD3, @TyCNombre_D3, @TyCDescripcion_D3, @Rebajas, @Temporada, @Temporada_Activa, @Balanza_Fichero, @Obligatoriedad_Menu, @Num_Transaccion_Balanza, @GUID_Item, @GUID_Descuento, @Terminal_Destino_Separacion, @Motivo_Invitacion, @Linea_Aparcada, @Es_Proporcion, @TextoOfertaEnDescripcion, @Vending, @Jalsavelnda, @Peso_Aproximado, @Weblink, @Submesa, @EmpleadoQueEfectuaLaInvitacion, @LinMenuSupSeparadosAuto, @LoyaltyId, @RegimenIvaForzado)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Referencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Sin_Dto_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Sin_Dto_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1_Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Pct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2_Pct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto2_Pct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto2_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1_De_Pct", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_De_Pct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento_Principal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Principal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Modificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modificada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Apertura_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Apertura_Auto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Pax_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Pax_Auto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Feliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Manual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Manual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dos_Por_Uno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dos_Por_Uno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Imprimir_Ticket_Si_Valor_Cero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Modificable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Modificable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Confir_Peso_Importe", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Confir_Peso_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Avisar_Si_Precio_O_Unid_Cero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Teorico_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Teorico_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Sin_Invita", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Sin_Invita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento_Sin_Invita", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento_Sin_Invita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1_Pct_Sin_Invita", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Pct_Sin_Invita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1_Importe_Sin_Invita", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Importe_Sin_Invita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Aux_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Aux_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Base", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Auxiliar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Auxiliar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento_Aux_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Aux_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento_Principal_Aux_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamento_Principal_Aux_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Teor_Base_Comb", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Teor_Base_Comb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Teor_Aux_Comb", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Teor_Aux_Comb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC_Base_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMC_Base_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC_Base_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPC_Base_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC_Aux_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMC_Aux_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC_Aux_Combinado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPC_Aux_Combinado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Uds_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Descontar_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Venta1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Venta1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Venta2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Venta2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Venta3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Venta3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Agrupacion_General", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Agrupacion_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aux", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nivel_Impresion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nivel_Impresion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Impre_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Desglose_Mitad2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Desglose_Mitad2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Mitad2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Mitad2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mitad_Base_Comun", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mitad_Base_Comun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Por_x_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Por_x_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Regalar_x_Puntos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Regalar_x_Puntos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Puntos_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Puntos_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Regalo_Suplemento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Regalo_Suplemento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Puntos_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Puntos_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Listada_Slip", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Listada_Slip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Creada_Handy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Creada_Handy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VieneDeLaDivision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaDivision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VieneDeLaSeparacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaSeparacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rectificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rectificada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Vip", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Vip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Oferta_Tda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_Tda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Oferta_Tda_Aplicada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Oferta_Tda_Aplicada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Articulo_Oferta_Tda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Articulo_Oferta_Tda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descrip_Oferta_Tda", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrip_Oferta_Tda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Sin_Oferta_Tda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Precio_Sin_Oferta_Tda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1_Pct_Sin_Oferta_Tda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Pct_Sin_Oferta_Tda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1_Importe_Sin_Oferta_Tda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_Importe_Sin_Oferta_Tda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1_De_Pct_Sin_Oferta_Tda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto1_De_Pct_Sin_Oferta_Tda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Oferta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PLU_Oferta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Encargo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Encargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_De_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_De_Peso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tara", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tara", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tara_Predefinida", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tara_Predefinida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RelacionesPublicas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RelacionesPublicas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consumicion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumicion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Cons", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Cons", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Consumicion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Consumicion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Guardarropa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Guardarropa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Percha", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Percha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Bono", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Bono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Bono", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Bono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Elemento_Bono", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Elemento_Bono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Producto_Servicio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Producto_Servicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Recarga", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Recarga", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recarga_HistTerm", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recarga_HistTerm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recarga_HistNum", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recarga_HistNum", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyCD1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCD1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyCNombre_D1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCNombre_D1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyCDescripcion_D1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCDescripcion_D1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyCD2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCD2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyCNombre_D2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCNombre_D2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyCDescripcion_D2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCDescripcion_D2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyCD3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCD3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyCNombre_D3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCNombre_D3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyCDescripcion_D3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyCDescripcion_D3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Rebajas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Rebajas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Temporada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Temporada_Activa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Activa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Balanza_Fichero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Balanza_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Obligatoriedad_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatoriedad_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Transaccion_Balanza", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Transaccion_Balanza", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID_Item", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID_Descuento", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Descuento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Destino_Separacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal_Destino_Separacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo_Invitacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Invitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Es_Proporcion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TextoOfertaEnDescripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoOfertaEnDescripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Jalsavelnda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jalsavelnda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peso_Aproximado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peso_Aproximado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Weblink", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Weblink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submesa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmpleadoQueEfectuaLaInvitacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmpleadoQueEfectuaLaInvitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinMenuSupSeparadosAuto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinMenuSupSeparadosAuto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LoyaltyId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LoyaltyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegimenIvaForzado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenIvaForzado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As DsComandas.Comandas_LineasDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function GetData() As DsComandas.Comandas_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsComandas.Comandas_LineasDataTable = New DsComandas.Comandas_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As DsComandas.Comandas_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As DsComandas) As Integer
            Return Me.Adapter.Update(dataSet, "Comandas_Lineas")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace

