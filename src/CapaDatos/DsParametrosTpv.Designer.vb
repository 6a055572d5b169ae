Option Strict Off
Option Explicit On

Partial Public Class DsParametrosTpv
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tpv_ArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tpv_ArticulosRow)
        
        Private columnDto5 As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Proporciones As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Combinados As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Tyc As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Fastfood As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Tratamientos As Global.System.Data.DataColumn
        
        Private columnOferta2_Dep_Regalo As Global.System.Data.DataColumn
        
        Private columnNO_VenderComoInvitacion As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Fastfood1 As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Tratamientos1 As Global.System.Data.DataColumn
        
        Private columnOferta2_TipoPrecio_Primeras As Global.System.Data.DataColumn
        
        Private columnRegimenIvaForzado As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Dto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AplicarDtosDelArticuloEn_ProporcionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Proporciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AplicarDtosDelArticuloEn_CombinadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Combinados
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AplicarDtosDelArticuloEn_TycColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Tyc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AplicarDtosDelArticuloEn_FastfoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Fastfood
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AplicarDtosDelArticuloEn_TratamientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Tratamientos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Oferta2_Dep_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_Dep_Regalo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NO_VenderComoInvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_VenderComoInvitacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AplicarDtosDelArticuloEn_Fastfood1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Fastfood1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AplicarDtosDelArticuloEn_Tratamientos1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtosDelArticuloEn_Tratamientos1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Oferta2_TipoPrecio_PrimerasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOferta2_TipoPrecio_Primeras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RegimenIvaForzadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimenIvaForzado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tpv_ArticulosRow
            Get
                Return CType(Me.Rows(index),Tpv_ArticulosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_ArticulosRowChanging As Tpv_ArticulosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_ArticulosRowChanged As Tpv_ArticulosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_ArticulosRowDeleting As Tpv_ArticulosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_ArticulosRowDeleted As Tpv_ArticulosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTpv_ArticulosRow(ByVal row As Tpv_ArticulosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTpv_ArticulosRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal,  _
                    ByVal Cod_Depto_Venta As Decimal,  _
                    ByVal Nivel_Impresion As Decimal,  _
                    ByVal Tipo_Agrupacion_General As Decimal,  _
                    ByVal Descripcion_Abreviada As String,  _
                    ByVal Descripcion_Ticket As String,  _
                    ByVal Descripcion_Display As String,  _
                    ByVal Descripcion_Cocina As String,  _
                    ByVal Codigo_IVA_Venta As Decimal,  _
                    ByVal Iva As Decimal,  _
                    ByVal Impresora_Aux As String,  _
                    ByVal Es_Vendible As Boolean,  _
                    ByVal Es_Descripcion_Libre As Boolean,  _
                    ByVal Es_Confirmacion_Precio As Boolean,  _
                    ByVal Es_No_Imprimir_Ticket_Si_Cero As Boolean,  _
                    ByVal Es_No_Avisar_Si_Precio_O_Uds_Cero As Boolean,  _
                    ByVal Es_Avisar_Modific_Precio_Peso As Boolean,  _
                    ByVal PVP1 As Decimal,  _
                    ByVal PVP2 As Decimal,  _
                    ByVal PVP3 As Decimal,  _
                    ByVal PVP4 As Decimal,  _
                    ByVal PVP5 As Decimal,  _
                    ByVal Descripcion_Proporcion_1 As String,  _
                    ByVal Es_Activar_Proporcion_2 As Boolean,  _
                    ByVal Es_Activar_Proporcion_3 As Boolean,  _
                    ByVal Es_Activar_Proporcion_4 As Boolean,  _
                    ByVal Es_Activar_Proporcion_5 As Boolean,  _
                    ByVal Es_Activar_Proporcion_6 As Boolean,  _
                    ByVal Es_Activar_Proporcion_7 As Boolean,  _
                    ByVal Es_Activar_Proporcion_8 As Boolean,  _
                    ByVal Es_Activar_Proporcion_9 As Boolean,  _
                    ByVal Cantidad_Descontar_Proporcion_2 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_3 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_4 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_5 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_6 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_7 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_8 As Decimal,  _
                    ByVal Cantidad_Descontar_Proporcion_9 As Decimal,  _
                    ByVal Descripcion_Proporcion_2 As String,  _
                    ByVal Descripcion_Proporcion_3 As String,  _
                    ByVal Descripcion_Proporcion_4 As String,  _
                    ByVal Descripcion_Proporcion_5 As String,  _
                    ByVal Descripcion_Proporcion_6 As String,  _
                    ByVal Descripcion_Proporcion_7 As String,  _
                    ByVal Descripcion_Proporcion_8 As String,  _
                    ByVal Descripcion_Proporcion_9 As String,  _
                    ByVal PVP1_Proporcion_2 As Decimal,  _
                    ByVal PVP1_Proporcion_3 As Decimal,  _
                    ByVal PVP1_Proporcion_4 As Decimal,  _
                    ByVal PVP1_Proporcion_5 As Decimal,  _
                    ByVal PVP1_Proporcion_6 As Decimal,  _
                    ByVal PVP1_Proporcion_7 As Decimal,  _
                    ByVal PVP1_Proporcion_8 As Decimal,  _
                    ByVal PVP1_Proporcion_9 As Decimal,  _
                    ByVal PVP2_Proporcion_2 As Decimal,  _
                    ByVal PVP2_Proporcion_3 As Decimal,  _
                    ByVal PVP2_Proporcion_4 As Decimal,  _
                    ByVal PVP2_Proporcion_5 As Decimal,  _
                    ByVal PVP2_Proporcion_6 As Decimal,  _
                    ByVal PVP2_Proporcion_7 As Decimal,  _
                    ByVal PVP2_Proporcion_8 As Decimal,  _
                    ByVal PVP2_Proporcion_9 As Decimal,  _
                    ByVal PVP3_Proporcion_2 As Decimal,  _
                    ByVal PVP3_Proporcion_3 As Decimal,  _
                    ByVal PVP3_Proporcion_4 As Decimal,  _
                    ByVal PVP3_Proporcion_5 As Decimal,  _
                    ByVal PVP3_Proporcion_6 As Decimal,  _
                    ByVal PVP3_Proporcion_7 As Decimal,  _
                    ByVal PVP3_Proporcion_8 As Decimal,  _
                    ByVal PVP3_Proporcion_9 As Decimal,  _
                    ByVal PVP4_Proporcion_2 As Decimal,  _
                    ByVal PVP4_Proporcion_3 As Decimal,  _
                    ByVal PVP4_Proporcion_4 As Decimal,  _
                    ByVal PVP4_Proporcion_5 As Decimal,  _
                    ByVal PVP4_Proporcion_6 As Decimal,  _
                    ByVal PVP4_Proporcion_7 As Decimal,  _
                    ByVal PVP4_Proporcion_8 As Decimal,  _
                    ByVal PVP4_Proporcion_9 As Decimal,  _
                    ByVal PVP5_Proporcion_2 As Decimal,  _
                    ByVal PVP5_Proporcion_3 As Decimal,  _
                    ByVal PVP5_Proporcion_4 As Decimal,  _
                    ByVal PVP5_Proporcion_5 As Decimal,  _
                    ByVal PVP5_Proporcion_6 As Decimal,  _
                    ByVal PVP5_Proporcion_7 As Decimal,  _
                    ByVal PVP5_Proporcion_8 As Decimal,  _
                    ByVal PVP5_Proporcion_9 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_2 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_3 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_4 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_5 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_6 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_7 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_8 As Decimal,  _
                    ByVal PLU_Descontar_Proporcion_9 As Decimal,  _
                    ByVal Codigo_Perfil_Comentario As Decimal,  _
                    ByVal Es_Combinable As Boolean,  _
                    ByVal Precio_Base_Combinado_1 As Decimal,  _
                    ByVal Precio_Base_Combinado_2 As Decimal,  _
                    ByVal Precio_Base_Combinado_3 As Decimal,  _
                    ByVal Precio_Base_Combinado_4 As Decimal,  _
                    ByVal Precio_Base_Combinado_5 As Decimal,  _
                    ByVal Precio_Aux_Combinado_1 As Decimal,  _
                    ByVal Precio_Aux_Combinado_2 As Decimal,  _
                    ByVal Precio_Aux_Combinado_3 As Decimal,  _
                    ByVal Precio_Aux_Combinado_4 As Decimal,  _
                    ByVal Precio_Aux_Combinado_5 As Decimal,  _
                    ByVal Es_Activar_Siempre_Combinado As Boolean,  _
                    ByVal Obligatoriedad_Combinado As Decimal,  _
                    ByVal Tipo_Asociacion_Combinado As Decimal,  _
                    ByVal Codigo_Depto_Asoc_Combinado As Decimal,  _
                    ByVal Codigo_Maxipantalla_Asoc_Combinado As Decimal,  _
                    ByVal Es_Articulo_Con_Puntos As Boolean,  _
                    ByVal Puntos_Extra As Decimal,  _
                    ByVal Puntos_Por_Cada_X_Importe As Decimal,  _
                    ByVal Puntos_Regalar_Y_Puntos As Decimal,  _
                    ByVal Es_Articulo_Regalo As Boolean,  _
                    ByVal Puntos_Necesarios_Articulo_Regalo As Decimal,  _
                    ByVal CodigoAsocMenu As Decimal,  _
                    ByVal CodigoAsocFastFood As Decimal,  _
                    ByVal zPrecio_Base1_Fastfood As Decimal,  _
                    ByVal zPrecio_Base2_Fastfood As Decimal,  _
                    ByVal zPrecio_Base3_Fastfood As Decimal,  _
                    ByVal zPrecio_Base4_Fastfood As Decimal,  _
                    ByVal zPrecio_Base5_Fastfood As Decimal,  _
                    ByVal zRedondear_Precio_Fastfood As Decimal,  _
                    ByVal Descripcion_Combinado As String,  _
                    ByVal ActivarComentAuto As Boolean,  _
                    ByVal Precio_Modificable As Boolean,  _
                    ByVal Es_Peso As Boolean,  _
                    ByVal Es_Articulo_Dos_Por_Uno As Boolean,  _
                    ByVal SDO_Por_Cada_Unidad As Decimal,  _
                    ByVal SDO_Aplicar_x_Unidades As Decimal,  _
                    ByVal SDO_Tipo_Aplicar As Decimal,  _
                    ByVal SDO_Plu_Aplicar As Decimal,  _
                    ByVal SDO_Depar_Aplicar As Decimal,  _
                    ByVal SDO_Tipo_Precio_Aplicar As Decimal,  _
                    ByVal SDO_Desc_Texto_Oferta As String,  _
                    ByVal Activar_Coste_Manual_En_Ventas As Boolean,  _
                    ByVal Coste_Manual As Decimal,  _
                    ByVal Fecha_Inicial_Oferta As Date,  _
                    ByVal Fecha_Final_Oferta As Date,  _
                    ByVal Tipo_Oferta_Activa As Decimal,  _
                    ByVal Oferta1_Precio As Decimal,  _
                    ByVal Oferta1_Dto As Decimal,  _
                    ByVal Oferta2_Cada_x_Uds As Decimal,  _
                    ByVal Oferta2_x_Uds_Regalo As Decimal,  _
                    ByVal Oferta2_Plu_Regalo As Decimal,  _
                    ByVal Oferta2_Descrip_Regalo As String,  _
                    ByVal Oferta3_Primeras_x_Uds As Decimal,  _
                    ByVal Oferta3_TipoPrecio_Primeras As Decimal,  _
                    ByVal Oferta3_Precio_Primeras As Decimal,  _
                    ByVal Oferta3_Siguientes_x_Uds As Decimal,  _
                    ByVal Oferta3_Precio_Siguientes As Decimal,  _
                    ByVal Oferta4_Cada_x_Uds As Decimal,  _
                    ByVal Oferta4_Precio As Decimal,  _
                    ByVal Tara As Decimal,  _
                    ByVal Apto_Menores As Boolean,  _
                    ByVal Entrada As Boolean,  _
                    ByVal Numero_Consumiciones_Entrada As Decimal,  _
                    ByVal Tipo_Precio_Consumicion As Decimal,  _
                    ByVal Entrada_Adulto_Menor As Decimal,  _
                    ByVal Pedir_Relaciones_Publicas As Boolean,  _
                    ByVal Opcion_Impresion_Entradas As Decimal,  _
                    ByVal Disenyo_Entradas As String,  _
                    ByVal Opcion_Impresion_Consumiciones As Decimal,  _
                    ByVal Disenyo_Consumiciones As String,  _
                    ByVal Comentario_Entrada1 As String,  _
                    ByVal Comentario_Entrada2 As String,  _
                    ByVal Comentario_Entrada3 As String,  _
                    ByVal Es_Guardarropa As Boolean,  _
                    ByVal Numero_Prendas As Decimal,  _
                    ByVal Codigo_Guardarropa As Decimal,  _
                    ByVal Num_Impresiones_Guardarropa As Decimal,  _
                    ByVal CodigoAsocBono As Decimal,  _
                    ByVal CodigoAsocTratamiento As Decimal,  _
                    ByVal Producto_Servicio As Decimal,  _
                    ByVal Articulo_Con_Num_Serie As Boolean,  _
                    ByVal TyC As Boolean,  _
                    ByVal Aplicar_Precio_PorTyc As Boolean,  _
                    ByVal ConRebajas As Boolean,  _
                    ByVal Precio_Rebajas_1 As Decimal,  _
                    ByVal Dto_Rebajas_1 As Decimal,  _
                    ByVal Precio_Rebajas_2 As Decimal,  _
                    ByVal Dto_Rebajas_2 As Decimal,  _
                    ByVal Precio_Rebajas_3 As Decimal,  _
                    ByVal Dto_Rebajas_3 As Decimal,  _
                    ByVal Temporada As String,  _
                    ByVal Tipo_Escandallo As Decimal,  _
                    ByVal Uds_Escandalladas As Decimal,  _
                    ByVal Oferta5_Desde_x_Uds_1 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_1 As Decimal,  _
                    ByVal Oferta5_Precio_1 As Decimal,  _
                    ByVal Oferta5_Descuento_1 As Decimal,  _
                    ByVal Oferta5_Desde_x_Uds_2 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_2 As Decimal,  _
                    ByVal Oferta5_Precio_2 As Decimal,  _
                    ByVal Oferta5_Descuento_2 As Decimal,  _
                    ByVal Oferta5_Desde_x_Uds_3 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_3 As Decimal,  _
                    ByVal Oferta5_Precio_3 As Decimal,  _
                    ByVal Oferta5_Descuento_3 As Decimal,  _
                    ByVal Oferta5_Desde_x_Uds_4 As Decimal,  _
                    ByVal Oferta5_Hasta_x_Uds_4 As Decimal,  _
                    ByVal Oferta5_Precio_4 As Decimal,  _
                    ByVal Oferta5_Descuento_4 As Decimal,  _
                    ByVal CodigoAsocSugerencias As Decimal,  _
                    ByVal Es_Inventariable As Boolean,  _
                    ByVal Tamanyo_PLUs As Decimal,  _
                    ByVal Articulo_Trazabilidad As Boolean,  _
                    ByVal Trazabilidad_en_TPV As Boolean,  _
                    ByVal CodigoAsocPack As Decimal,  _
                    ByVal Pack_PrecioFijo_SumarPrecio As Decimal,  _
                    ByVal CodigoAsocPerfilSuplementos As Decimal,  _
                    ByVal Prefijo_Texto_Oferta As String,  _
                    ByVal Color_Fondo As Integer,  _
                    ByVal Color_Letra As Integer,  _
                    ByVal Ruta_Grafico As String,  _
                    ByVal Descripcion_Graf_Lin_1 As String,  _
                    ByVal Descripcion_Graf_Lin_2 As String,  _
                    ByVal Descripcion_Graf_Lin_3 As String,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Dto3 As Decimal,  _
                    ByVal Dto4 As Decimal,  _
                    ByVal Dto5 As Decimal,  _
                    ByVal AplicarDtosDelArticuloEn_Proporciones As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Combinados As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Tyc As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Fastfood As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Tratamientos As Boolean,  _
                    ByVal Oferta2_Dep_Regalo As Decimal,  _
                    ByVal NO_VenderComoInvitacion As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Fastfood1 As Integer,  _
                    ByVal AplicarDtosDelArticuloEn_Tratamientos1 As Integer,  _
                    ByVal Oferta2_TipoPrecio_Primeras As Decimal,  _
                    ByVal RegimenIvaForzado As Integer) As Tpv_ArticulosRow
            Dim rowTpv_ArticulosRow As Tpv_ArticulosRow = CType(Me.NewRow,Tpv_ArticulosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, PMC, UPC, Cod_Depto_Venta, Nivel_Impresion, Tipo_Agrupacion_General, Descripcion_Abreviada, Descripcion_Ticket, Descripcion_Display, Descripcion_Cocina, Codigo_IVA_Venta, Iva, Impresora_Aux, Es_Vendible, Es_Descripcion_Libre, Es_Confirmacion_Precio, Es_No_Imprimir_Ticket_Si_Cero, Es_No_Avisar_Si_Precio_O_Uds_Cero, Es_Avisar_Modific_Precio_Peso, PVP1, PVP2, PVP3, PVP4, PVP5, Descripcion_Proporcion_1, Es_Activar_Proporcion_2, Es_Activar_Proporcion_3, Es_Activar_Proporcion_4, Es_Activar_Proporcion_5, Es_Activar_Proporcion_6, Es_Activar_Proporcion_7, Es_Activar_Proporcion_8, Es_Activar_Proporcion_9, Cantidad_Descontar_Proporcion_2, Cantidad_Descontar_Proporcion_3, Cantidad_Descontar_Proporcion_4, Cantidad_Descontar_Proporcion_5, Cantidad_Descontar_Proporcion_6, Cantidad_Descontar_Proporcion_7, Cantidad_Descontar_Proporcion_8, Cantidad_Descontar_Proporcion_9, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, Descripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, PVP1_Proporcion_2, PVP1_Proporcion_3, PVP1_Proporcion_4, PVP1_Proporcion_5, PVP1_Proporcion_6, PVP1_Proporcion_7, PVP1_Proporcion_8, PVP1_Proporcion_9, PVP2_Proporcion_2, PVP2_Proporcion_3, PVP2_Proporcion_4, PVP2_Proporcion_5, PVP2_Proporcion_6, PVP2_Proporcion_7, PVP2_Proporcion_8, PVP2_Proporcion_9, PVP3_Proporcion_2, PVP3_Proporcion_3, PVP3_Proporcion_4, PVP3_Proporcion_5, PVP3_Proporcion_6, PVP3_Proporcion_7, PVP3_Proporcion_8, PVP3_Proporcion_9, PVP4_Proporcion_2, PVP4_Proporcion_3, PVP4_Proporcion_4, PVP4_Proporcion_5, PVP4_Proporcion_6, PVP4_Proporcion_7, PVP4_Proporcion_8, PVP4_Proporcion_9, PVP5_Proporcion_2, PVP5_Proporcion_3, PVP5_Proporcion_4, PVP5_Proporcion_5, PVP5_Proporcion_6, PVP5_Proporcion_7, PVP5_Proporcion_8, PVP5_Proporcion_9, PLU_Descontar_Proporcion_2, PLU_Descontar_Proporcion_3, PLU_Descontar_Proporcion_4, PLU_Descontar_Proporcion_5, PLU_Descontar_Proporcion_6, PLU_Descontar_Proporcion_7, PLU_Descontar_Proporcion_8, PLU_Descontar_Proporcion_9, Codigo_Perfil_Comentario, Es_Combinable, Precio_Base_Combinado_1, Precio_Base_Combinado_2, Precio_Base_Combinado_3, Precio_Base_Combinado_4, Precio_Base_Combinado_5, Precio_Aux_Combinado_1, Precio_Aux_Combinado_2, Precio_Aux_Combinado_3, Precio_Aux_Combinado_4, Precio_Aux_Combinado_5, Es_Activar_Siempre_Combinado, Obligatoriedad_Combinado, Tipo_Asociacion_Combinado, Codigo_Depto_Asoc_Combinado, Codigo_Maxipantalla_Asoc_Combinado, Es_Articulo_Con_Puntos, Puntos_Extra, Puntos_Por_Cada_X_Importe, Puntos_Regalar_Y_Puntos, Es_Articulo_Regalo, Puntos_Necesarios_Articulo_Regalo, CodigoAsocMenu, CodigoAsocFastFood, zPrecio_Base1_Fastfood, zPrecio_Base2_Fastfood, zPrecio_Base3_Fastfood, zPrecio_Base4_Fastfood, zPrecio_Base5_Fastfood, zRedondear_Precio_Fastfood, Descripcion_Combinado, ActivarComentAuto, Precio_Modificable, Es_Peso, Es_Articulo_Dos_Por_Uno, SDO_Por_Cada_Unidad, SDO_Aplicar_x_Unidades, SDO_Tipo_Aplicar, SDO_Plu_Aplicar, SDO_Depar_Aplicar, SDO_Tipo_Precio_Aplicar, SDO_Desc_Texto_Oferta, Activar_Coste_Manual_En_Ventas, Coste_Manual, Fecha_Inicial_Oferta, Fecha_Final_Oferta, Tipo_Oferta_Activa, Oferta1_Precio, Oferta1_Dto, Oferta2_Cada_x_Uds, Oferta2_x_Uds_Regalo, Oferta2_Plu_Regalo, Oferta2_Descrip_Regalo, Oferta3_Primeras_x_Uds, Oferta3_TipoPrecio_Primeras, Oferta3_Precio_Primeras, Oferta3_Siguientes_x_Uds, Oferta3_Precio_Siguientes, Oferta4_Cada_x_Uds, Oferta4_Precio, Tara, Apto_Menores, Entrada, Numero_Consumiciones_Entrada, Tipo_Precio_Consumicion, Entrada_Adulto_Menor, Pedir_Relaciones_Publicas, Opcion_Impresion_Entradas, Disenyo_Entradas, Opcion_Impresion_Consumiciones, Disenyo_Consumiciones, Comentario_Entrada1, Comentario_Entrada2, Comentario_Entrada3, Es_Guardarropa, Numero_Prendas, Codigo_Guardarropa, Num_Impresiones_Guardarropa, CodigoAsocBono, CodigoAsocTratamiento, Producto_Servicio, Articulo_Con_Num_Serie, TyC, Aplicar_Precio_PorTyc, ConRebajas, Precio_Rebajas_1, Dto_Rebajas_1, Precio_Rebajas_2, Dto_Rebajas_2, Precio_Rebajas_3, Dto_Rebajas_3, Temporada, Tipo_Escandallo, Uds_Escandalladas, Oferta5_Desde_x_Uds_1, Oferta5_Hasta_x_Uds_1, Oferta5_Precio_1, Oferta5_Descuento_1, Oferta5_Desde_x_Uds_2, Oferta5_Hasta_x_Uds_2, Oferta5_Precio_2, Oferta5_Descuento_2, Oferta5_Desde_x_Uds_3, Oferta5_Hasta_x_Uds_3, Oferta5_Precio_3, Oferta5_Descuento_3, Oferta5_Desde_x_Uds_4, Oferta5_Hasta_x_Uds_4, Oferta5_Precio_4, Oferta5_Descuento_4, CodigoAsocSugerencias, Es_Inventariable, Tamanyo_PLUs, Articulo_Trazabilidad, Trazabilidad_en_TPV, CodigoAsocPack, Pack_PrecioFijo_SumarPrecio, CodigoAsocPerfilSuplementos, Prefijo_Texto_Oferta, Color_Fondo, Color_Letra, Ruta_Grafico, Descripcion_Graf_Lin_1, Descripcion_Graf_Lin_2, Descripcion_Graf_Lin_3, Dto1, Dto2, Dto3, Dto4, Dto5, AplicarDtosDelArticuloEn_Proporciones, AplicarDtosDelArticuloEn_Combinados, AplicarDtosDelArticuloEn_Tyc, AplicarDtosDelArticuloEn_Fastfood, AplicarDtosDelArticuloEn_Tratamientos, Oferta2_Dep_Regalo, NO_VenderComoInvitacion, AplicarDtosDelArticuloEn_Fastfood1, AplicarDtosDelArticuloEn_Tratamientos1, Oferta2_TipoPrecio_Primeras, RegimenIvaForzado}
            rowTpv_ArticulosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTpv_ArticulosRow)
            Return rowTpv_ArticulosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As Decimal) As Tpv_ArticulosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Tpv_ArticulosRow)
        End Function
        
    End Class
    
End Class
