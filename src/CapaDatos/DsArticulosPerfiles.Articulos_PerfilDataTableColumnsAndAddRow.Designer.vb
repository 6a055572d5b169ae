Option Strict Off
Option Explicit On

Partial Public Class DsArticulosPerfiles
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Articulos_PerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of Articulos_PerfilRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Producto_ServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto_Servicio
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Articulos_PerfilRow
            Get
                Return CType(Me.Rows(index),Articulos_PerfilRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddArticulos_PerfilRow(ByVal row As Articulos_PerfilRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddArticulos_PerfilRow(ByVal Perfil As Decimal, ByVal Linea As Decimal, ByVal Cod_Articulo As Decimal, ByVal Posicion_Pantalla As Decimal, ByVal Descripcion As String, ByVal Cod_Depto_Venta As Decimal, ByVal Ruta_Grafico As String, ByVal Descripcion_Abreviada As String, ByVal Descripcion_Ticket As String, ByVal Descripcion_Display As String, ByVal Descripcion_Cocina As String, ByVal Descripcion_Graf_Lin_1 As String, ByVal Descripcion_Graf_Lin_2 As String, ByVal Descripcion_Graf_Lin_3 As String, ByVal Color_Fondo As Integer, ByVal Color_Letra As Integer, ByVal Cod_Iva_Venta As Decimal, ByVal Impresoras_Aux As String, ByVal Vendible As Boolean, ByVal Descripcion_Libre As Boolean, ByVal Confimacion_Precio As Boolean, ByVal Es_Peso As Boolean, ByVal Comisionable As Boolean, ByVal Articulo_Dos_Por_Uno As Boolean, ByVal No_Imprimir_Ticket_Si_Valor_Cero As Boolean, ByVal No_Avisar_Si_Precio_O_Unid_Cero As Boolean, ByVal Avisar_Modif_Precio_Peso As Boolean, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal, ByVal Comision1 As Decimal, ByVal Comision2 As Decimal, ByVal Comision3 As Decimal, ByVal Comision4 As Decimal, ByVal Comision5 As Decimal, ByVal Descripcion_Proporcion_1 As String, ByVal Activar_Proporcion_2 As Boolean, ByVal Activar_Proporcion_3 As Boolean, ByVal Activar_Proporcion_4 As Boolean, ByVal Activar_Proporcion_5 As Boolean, ByVal Activar_Proporcion_6 As Boolean, ByVal Activar_Proporcion_7 As Boolean, ByVal Activar_Proporcion_8 As Boolean, ByVal Activar_Proporcion_9 As Boolean, ByVal Cantidad_Descontar_Proporcion_2 As Decimal, ByVal Cantidad_Descontar_Proporcion_3 As Decimal, ByVal Cantidad_Descontar_Proporcion_4 As Decimal, ByVal Cantidad_Descontar_Proporcion_5 As Decimal, ByVal Cantidad_Descontar_Proporcion_6 As Decimal, ByVal Cantidad_Descontar_Proporcion_7 As Decimal, ByVal Cantidad_Descontar_Proporcion_8 As Decimal, ByVal Cantidad_Descontar_Proporcion_9 As Decimal, ByVal Descripcion_Proporcion_2 As String, ByVal Descripcion_Proporcion_3 As String, ByVal Descripcion_Proporcion_4 As String, ByVal Descripcion_Proporcion_5 As String, ByVal Descripcion_Proporcion_6 As String, ByVal Descripcion_Proporcion_7 As String, ByVal Descripcion_Proporcion_8 As String, ByVal Descripcion_Proporcion_9 As String, ByVal PVP1_Proporcion_2 As Decimal, ByVal PVP1_Proporcion_3 As Decimal, ByVal PVP1_Proporcion_4 As Decimal, ByVal PVP1_Proporcion_5 As Decimal, ByVal PVP1_Proporcion_6 As Decimal, ByVal PVP1_Proporcion_7 As Decimal, ByVal PVP1_Proporcion_8 As Decimal, ByVal PVP1_Proporcion_9 As Decimal, ByVal PVP2_Proporcion_2 As Decimal, ByVal PVP2_Proporcion_3 As Decimal, ByVal PVP2_Proporcion_4 As Decimal, ByVal PVP2_Proporcion_5 As Decimal, ByVal PVP2_Proporcion_6 As Decimal, ByVal PVP2_Proporcion_7 As Decimal, ByVal PVP2_Proporcion_8 As Decimal, ByVal PVP2_Proporcion_9 As Decimal, ByVal PVP3_Proporcion_2 As Decimal, ByVal PVP3_Proporcion_3 As Decimal, ByVal PVP3_Proporcion_4 As Decimal, ByVal PVP3_Proporcion_5 As Decimal, ByVal PVP3_Proporcion_6 As Decimal, ByVal PVP3_Proporcion_7 As Decimal, ByVal PVP3_Proporcion_8 As Decimal, ByVal PVP3_Proporcion_9 As Decimal, ByVal PVP4_Proporcion_2 As Decimal, ByVal PVP4_Proporcion_3 As Decimal, ByVal PVP4_Proporcion_4 As Decimal, ByVal PVP4_Proporcion_5 As Decimal, ByVal PVP4_Proporcion_6 As Decimal, ByVal PVP4_Proporcion_7 As Decimal, ByVal PVP4_Proporcion_8 As Decimal, ByVal PVP4_Proporcion_9 As Decimal, ByVal PVP5_Proporcion_2 As Decimal, ByVal PVP5_Proporcion_3 As Decimal, ByVal PVP5_Proporcion_4 As Decimal, ByVal PVP5_Proporcion_5 As Decimal, ByVal PVP5_Proporcion_6 As Decimal, ByVal PVP5_Proporcion_7 As Decimal, ByVal PVP5_Proporcion_8 As Decimal, ByVal PVP5_Proporcion_9 As Decimal, ByVal PLU_Descontar_Proporcion_2 As Decimal, ByVal PLU_Descontar_Proporcion_3 As Decimal, ByVal PLU_Descontar_Proporcion_4 As Decimal, ByVal PLU_Descontar_Proporcion_5 As Decimal, ByVal PLU_Descontar_Proporcion_6 As Decimal, ByVal PLU_Descontar_Proporcion_7 As Decimal, ByVal PLU_Descontar_Proporcion_8 As Decimal, ByVal PLU_Descontar_Proporcion_9 As Decimal, ByVal Cod_Perfil_Comentario As Decimal, ByVal Activar_Coment_Auto As Boolean, ByVal Combinable As Boolean, ByVal Descripcion_Combinado As String, ByVal Precio_Base_Combinado_1 As Decimal, ByVal Precio_Base_Combinado_2 As Decimal, ByVal Precio_Base_Combinado_3 As Decimal, ByVal Precio_Base_Combinado_4 As Decimal, ByVal Precio_Base_Combinado_5 As Decimal, ByVal Precio_Aux_Combinado_1 As Decimal, ByVal Precio_Aux_Combinado_2 As Decimal, ByVal Precio_Aux_Combinado_3 As Decimal, ByVal Precio_Aux_Combinado_4 As Decimal, ByVal Precio_Aux_Combinado_5 As Decimal, ByVal Activar_Siempre_Combinado As Boolean, ByVal Obligatoriedad_Combinado As Decimal, ByVal Tipo_Asociacion_Combinado As Decimal, ByVal Depto_Asoc_Combinado As Decimal, ByVal Maxipantalla_Asoc_Combinado As Decimal, ByVal Articulo_Con_Puntos As Boolean, ByVal Puntos_Extras As Decimal, ByVal Puntos_Por_Cada_X_Importe As Decimal, ByVal Puntos_Regalar_Y_Puntos As Decimal, ByVal Articulo_Regalo As Boolean, ByVal Puntos_Necesarios_Art_Regalo As Decimal, ByVal Precio_Modificable As Boolean, ByVal SDO_Por_Cada_Unidad As Decimal, ByVal SDO_Aplicar_x_Unidades As Decimal, ByVal SDO_Tipo_Aplicar As Decimal, ByVal SDO_Plu_Aplicar As Decimal, ByVal SDO_Depar_Aplicar As Decimal, ByVal SDO_Tipo_Precio_Aplicar As Decimal, ByVal SDO_Desc_Texto_Oferta As String, ByVal Activar_Coste_Manual_En_Ventas As Boolean, ByVal Coste_Manual As Decimal, ByVal Fecha_Inicial_Oferta As Date, ByVal Fecha_Final_Oferta As Date, ByVal Tipo_Oferta_Activa As Decimal, ByVal Oferta1_Precio As Decimal, ByVal Oferta1_Dto As Decimal, ByVal Oferta2_Cada_x_Uds As Decimal, ByVal Oferta2_x_Uds_Regalo As Decimal, ByVal Oferta2_Plu_Regalo As Decimal, ByVal Oferta2_Descrip_Regalo As String, ByVal Oferta3_Primeras_x_Uds As Decimal, ByVal Oferta3_TipoPrecio_Primeras As Decimal, ByVal Oferta3_Precio_Primeras As Decimal, ByVal Oferta3_Siguientes_x_Uds As Decimal, ByVal Oferta3_Precio_Siguientes As Decimal, ByVal Oferta4_Cada_x_Uds As Decimal, ByVal Oferta4_Precio As Decimal, ByVal Tara As Decimal, ByVal ArticuloModificado As Boolean, ByVal Precio_Rebajas_1 As Decimal, ByVal Precio_Rebajas_2 As Decimal, ByVal Precio_Rebajas_3 As Decimal, ByVal Dto_Rebajas_1 As Decimal, ByVal Dto_Rebajas_2 As Decimal, ByVal Dto_Rebajas_3 As Decimal, ByVal Articulo_ConRebajas As Boolean, ByVal Aplicar_Precio_PorTyc As Boolean, ByVal Articulo_Visible_EnTpv As Boolean, ByVal CodigoAsocSugerencias As Decimal, ByVal Oferta5_Desde_x_Uds_1 As Decimal, ByVal Oferta5_Hasta_x_Uds_1 As Decimal, ByVal Oferta5_Precio_1 As Decimal, ByVal Oferta5_Descuento_1 As Decimal, ByVal Oferta5_Desde_x_Uds_2 As Decimal, ByVal Oferta5_Hasta_x_Uds_2 As Decimal, ByVal Oferta5_Precio_2 As Decimal, ByVal Oferta5_Descuento_2 As Decimal, ByVal Oferta5_Desde_x_Uds_3 As Decimal, ByVal Oferta5_Hasta_x_Uds_3 As Decimal, ByVal Oferta5_Precio_3 As Decimal, ByVal Oferta5_Descuento_3 As Decimal, ByVal Oferta5_Desde_x_Uds_4 As Decimal, ByVal Oferta5_Hasta_x_Uds_4 As Decimal, ByVal Oferta5_Precio_4 As Decimal, ByVal Oferta5_Descuento_4 As Decimal, ByVal Prefijo_Texto_Oferta As String, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Dto3 As Decimal, ByVal Dto4 As Decimal, ByVal AplicarDtosDelArticuloEn_Proporciones As Boolean, ByVal AplicarDtosDelArticuloEn_Combinados As Boolean, ByVal Dto5 As Decimal, ByVal Oferta2_Dep_Regalo As Decimal, ByVal NO_VenderComoInvitacion As Boolean, ByVal Oferta2_TipoPrecio_Primeras As Decimal, ByVal Producto_Servicio As Decimal, ByVal RegimenIvaForzado As Integer) As Articulos_PerfilRow
            Dim rowArticulos_PerfilRow As Articulos_PerfilRow = CType(Me.NewRow,Articulos_PerfilRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Linea, Cod_Articulo, Posicion_Pantalla, Descripcion, Cod_Depto_Venta, Ruta_Grafico, Descripcion_Abreviada, Descripcion_Ticket, Descripcion_Display, Descripcion_Cocina, Descripcion_Graf_Lin_1, Descripcion_Graf_Lin_2, Descripcion_Graf_Lin_3, Color_Fondo, Color_Letra, Cod_Iva_Venta, Impresoras_Aux, Vendible, Descripcion_Libre, Confimacion_Precio, Es_Peso, Comisionable, Articulo_Dos_Por_Uno, No_Imprimir_Ticket_Si_Valor_Cero, No_Avisar_Si_Precio_O_Unid_Cero, Avisar_Modif_Precio_Peso, PVP1, PVP2, PVP3, PVP4, PVP5, Comision1, Comision2, Comision3, Comision4, Comision5, Descripcion_Proporcion_1, Activar_Proporcion_2, Activar_Proporcion_3, Activar_Proporcion_4, Activar_Proporcion_5, Activar_Proporcion_6, Activar_Proporcion_7, Activar_Proporcion_8, Activar_Proporcion_9, Cantidad_Descontar_Proporcion_2, Cantidad_Descontar_Proporcion_3, Cantidad_Descontar_Proporcion_4, Cantidad_Descontar_Proporcion_5, Cantidad_Descontar_Proporcion_6, Cantidad_Descontar_Proporcion_7, Cantidad_Descontar_Proporcion_8, Cantidad_Descontar_Proporcion_9, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, Descripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, PVP1_Proporcion_2, PVP1_Proporcion_3, PVP1_Proporcion_4, PVP1_Proporcion_5, PVP1_Proporcion_6, PVP1_Proporcion_7, PVP1_Proporcion_8, PVP1_Proporcion_9, PVP2_Proporcion_2, PVP2_Proporcion_3, PVP2_Proporcion_4, PVP2_Proporcion_5, PVP2_Proporcion_6, PVP2_Proporcion_7, PVP2_Proporcion_8, PVP2_Proporcion_9, PVP3_Proporcion_2, PVP3_Proporcion_3, PVP3_Proporcion_4, PVP3_Proporcion_5, PVP3_Proporcion_6, PVP3_Proporcion_7, PVP3_Proporcion_8, PVP3_Proporcion_9, PVP4_Proporcion_2, PVP4_Proporcion_3, PVP4_Proporcion_4, PVP4_Proporcion_5, PVP4_Proporcion_6, PVP4_Proporcion_7, PVP4_Proporcion_8, PVP4_Proporcion_9, PVP5_Proporcion_2, PVP5_Proporcion_3, PVP5_Proporcion_4, PVP5_Proporcion_5, PVP5_Proporcion_6, PVP5_Proporcion_7, PVP5_Proporcion_8, PVP5_Proporcion_9, PLU_Descontar_Proporcion_2, PLU_Descontar_Proporcion_3, PLU_Descontar_Proporcion_4, PLU_Descontar_Proporcion_5, PLU_Descontar_Proporcion_6, PLU_Descontar_Proporcion_7, PLU_Descontar_Proporcion_8, PLU_Descontar_Proporcion_9, Cod_Perfil_Comentario, Activar_Coment_Auto, Combinable, Descripcion_Combinado, Precio_Base_Combinado_1, Precio_Base_Combinado_2, Precio_Base_Combinado_3, Precio_Base_Combinado_4, Precio_Base_Combinado_5, Precio_Aux_Combinado_1, Precio_Aux_Combinado_2, Precio_Aux_Combinado_3, Precio_Aux_Combinado_4, Precio_Aux_Combinado_5, Activar_Siempre_Combinado, Obligatoriedad_Combinado, Tipo_Asociacion_Combinado, Depto_Asoc_Combinado, Maxipantalla_Asoc_Combinado, Articulo_Con_Puntos, Puntos_Extras, Puntos_Por_Cada_X_Importe, Puntos_Regalar_Y_Puntos, Articulo_Regalo, Puntos_Necesarios_Art_Regalo, Precio_Modificable, SDO_Por_Cada_Unidad, SDO_Aplicar_x_Unidades, SDO_Tipo_Aplicar, SDO_Plu_Aplicar, SDO_Depar_Aplicar, SDO_Tipo_Precio_Aplicar, SDO_Desc_Texto_Oferta, Activar_Coste_Manual_En_Ventas, Coste_Manual, Fecha_Inicial_Oferta, Fecha_Final_Oferta, Tipo_Oferta_Activa, Oferta1_Precio, Oferta1_Dto, Oferta2_Cada_x_Uds, Oferta2_x_Uds_Regalo, Oferta2_Plu_Regalo, Oferta2_Descrip_Regalo, Oferta3_Primeras_x_Uds, Oferta3_TipoPrecio_Primeras, Oferta3_Precio_Primeras, Oferta3_Siguientes_x_Uds, Oferta3_Precio_Siguientes, Oferta4_Cada_x_Uds, Oferta4_Precio, Tara, ArticuloModificado, Precio_Rebajas_1, Precio_Rebajas_2, Precio_Rebajas_3, Dto_Rebajas_1, Dto_Rebajas_2, Dto_Rebajas_3, Articulo_ConRebajas, Aplicar_Precio_PorTyc, Articulo_Visible_EnTpv, CodigoAsocSugerencias, Oferta5_Desde_x_Uds_1, Oferta5_Hasta_x_Uds_1, Oferta5_Precio_1, Oferta5_Descuento_1, Oferta5_Desde_x_Uds_2, Oferta5_Hasta_x_Uds_2, Oferta5_Precio_2, Oferta5_Descuento_2, Oferta5_Desde_x_Uds_3, Oferta5_Hasta_x_Uds_3, Oferta5_Precio_3, Oferta5_Descuento_3, Oferta5_Desde_x_Uds_4, Oferta5_Hasta_x_Uds_4, Oferta5_Precio_4, Oferta5_Descuento_4, Prefijo_Texto_Oferta, Dto1, Dto2, Dto3, Dto4, AplicarDtosDelArticuloEn_Proporciones, AplicarDtosDelArticuloEn_Combinados, Dto5, Oferta2_Dep_Regalo, NO_VenderComoInvitacion, Oferta2_TipoPrecio_Primeras, Producto_Servicio, RegimenIvaForzado}
            rowArticulos_PerfilRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticulos_PerfilRow)
            Return rowArticulos_PerfilRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByPerfilLinea(ByVal Perfil As Decimal, ByVal Linea As Decimal) As Articulos_PerfilRow
            Return CType(Me.Rows.Find(New Object() {Perfil, Linea}),Articulos_PerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Articulos_PerfilDataTable = CType(MyBase.Clone,Articulos_PerfilDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Articulos_PerfilDataTable()
        End Function
        
    End Class
    
End Class
