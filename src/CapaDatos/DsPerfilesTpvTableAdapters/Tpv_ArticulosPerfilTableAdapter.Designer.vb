Namespace DsPerfilesTpvTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Tpv_ArticulosPerfilTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Tpv_ArticulosPerfil"
            tableMapping.ColumnMappings.Add("Perfil", "Perfil")
            tableMapping.ColumnMappings.Add("Cod_Articulo", "Cod_Articulo")
            tableMapping.ColumnMappings.Add("Posicion_Pantalla", "Posicion_Pantalla")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Cod_Depto_Venta", "Cod_Depto_Venta")
            tableMapping.ColumnMappings.Add("Nivel_Impresion", "Nivel_Impresion")
            tableMapping.ColumnMappings.Add("Tipo_Agrupacion_General", "Tipo_Agrupacion_General")
            tableMapping.ColumnMappings.Add("Nivel_Impresion_Sub", "Nivel_Impresion_Sub")
            tableMapping.ColumnMappings.Add("Tipo_Agrupacion_General_Sub", "Tipo_Agrupacion_General_Sub")
            tableMapping.ColumnMappings.Add("Ruta_Grafico", "Ruta_Grafico")
            tableMapping.ColumnMappings.Add("Descripcion_Abreviada", "Descripcion_Abreviada")
            tableMapping.ColumnMappings.Add("Descripcion_Graf_Lin_1", "Descripcion_Graf_Lin_1")
            tableMapping.ColumnMappings.Add("Descripcion_Graf_Lin_2", "Descripcion_Graf_Lin_2")
            tableMapping.ColumnMappings.Add("Descripcion_Graf_Lin_3", "Descripcion_Graf_Lin_3")
            tableMapping.ColumnMappings.Add("Color_Fondo", "Color_Fondo")
            tableMapping.ColumnMappings.Add("Color_Letra", "Color_Letra")
            tableMapping.ColumnMappings.Add("Descripcion_Ticket", "Descripcion_Ticket")
            tableMapping.ColumnMappings.Add("Descripcion_Display", "Descripcion_Display")
            tableMapping.ColumnMappings.Add("Descripcion_Cocina", "Descripcion_Cocina")
            tableMapping.ColumnMappings.Add("Cod_Iva_Venta", "Cod_Iva_Venta")
            tableMapping.ColumnMappings.Add("Impresoras_Aux", "Impresoras_Aux")
            tableMapping.ColumnMappings.Add("Vendible", "Vendible")
            tableMapping.ColumnMappings.Add("Es_Articulo_Vendible_TPV", "Es_Articulo_Vendible_TPV")
            tableMapping.ColumnMappings.Add("Descripcion_Libre", "Descripcion_Libre")
            tableMapping.ColumnMappings.Add("Confimacion_Precio", "Confimacion_Precio")
            tableMapping.ColumnMappings.Add("No_Imprimir_Ticket_Si_Valor_Cero", "No_Imprimir_Ticket_Si_Valor_Cero")
            tableMapping.ColumnMappings.Add("No_Avisar_Si_Precio_O_Unid_Cero", "No_Avisar_Si_Precio_O_Unid_Cero")
            tableMapping.ColumnMappings.Add("Avisar_Modif_Precio_Peso", "Avisar_Modif_Precio_Peso")
            tableMapping.ColumnMappings.Add("PVP1", "PVP1")
            tableMapping.ColumnMappings.Add("PVP2", "PVP2")
            tableMapping.ColumnMappings.Add("PVP3", "PVP3")
            tableMapping.ColumnMappings.Add("PVP4", "PVP4")
            tableMapping.ColumnMappings.Add("PVP5", "PVP5")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_1", "Descripcion_Proporcion_1")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_2", "Activar_Proporcion_2")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_3", "Activar_Proporcion_3")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_4", "Activar_Proporcion_4")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_5", "Activar_Proporcion_5")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_6", "Activar_Proporcion_6")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_7", "Activar_Proporcion_7")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_8", "Activar_Proporcion_8")
            tableMapping.ColumnMappings.Add("Activar_Proporcion_9", "Activar_Proporcion_9")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_2", "Cantidad_Descontar_Proporcion_2")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_3", "Cantidad_Descontar_Proporcion_3")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_4", "Cantidad_Descontar_Proporcion_4")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_5", "Cantidad_Descontar_Proporcion_5")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_6", "Cantidad_Descontar_Proporcion_6")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_7", "Cantidad_Descontar_Proporcion_7")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_8", "Cantidad_Descontar_Proporcion_8")
            tableMapping.ColumnMappings.Add("Cantidad_Descontar_Proporcion_9", "Cantidad_Descontar_Proporcion_9")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_2", "Descripcion_Proporcion_2")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_3", "Descripcion_Proporcion_3")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_4", "Descripcion_Proporcion_4")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_5", "Descripcion_Proporcion_5")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_6", "Descripcion_Proporcion_6")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_7", "Descripcion_Proporcion_7")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_8", "Descripcion_Proporcion_8")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_9", "Descripcion_Proporcion_9")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_2", "PVP1_Proporcion_2")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_3", "PVP1_Proporcion_3")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_4", "PVP1_Proporcion_4")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_5", "PVP1_Proporcion_5")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_6", "PVP1_Proporcion_6")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_7", "PVP1_Proporcion_7")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_8", "PVP1_Proporcion_8")
            tableMapping.ColumnMappings.Add("PVP1_Proporcion_9", "PVP1_Proporcion_9")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_2", "PVP2_Proporcion_2")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_3", "PVP2_Proporcion_3")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_4", "PVP2_Proporcion_4")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_5", "PVP2_Proporcion_5")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_6", "PVP2_Proporcion_6")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_7", "PVP2_Proporcion_7")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_8", "PVP2_Proporcion_8")
            tableMapping.ColumnMappings.Add("PVP2_Proporcion_9", "PVP2_Proporcion_9")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_2", "PVP3_Proporcion_2")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_3", "PVP3_Proporcion_3")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_4", "PVP3_Proporcion_4")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_5", "PVP3_Proporcion_5")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_6", "PVP3_Proporcion_6")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_7", "PVP3_Proporcion_7")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_8", "PVP3_Proporcion_8")
            tableMapping.ColumnMappings.Add("PVP3_Proporcion_9", "PVP3_Proporcion_9")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_2", "PVP4_Proporcion_2")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_3", "PVP4_Proporcion_3")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_4", "PVP4_Proporcion_4")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_5", "PVP4_Proporcion_5")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_6", "PVP4_Proporcion_6")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_7", "PVP4_Proporcion_7")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_8", "PVP4_Proporcion_8")
            tableMapping.ColumnMappings.Add("PVP4_Proporcion_9", "PVP4_Proporcion_9")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_2", "PVP5_Proporcion_2")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_3", "PVP5_Proporcion_3")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_4", "PVP5_Proporcion_4")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_5", "PVP5_Proporcion_5")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_6", "PVP5_Proporcion_6")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_7", "PVP5_Proporcion_7")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_8", "PVP5_Proporcion_8")
            tableMapping.ColumnMappings.Add("PVP5_Proporcion_9", "PVP5_Proporcion_9")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_2", "PLU_Descontar_Proporcion_2")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_3", "PLU_Descontar_Proporcion_3")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_4", "PLU_Descontar_Proporcion_4")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_5", "PLU_Descontar_Proporcion_5")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_6", "PLU_Descontar_Proporcion_6")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_7", "PLU_Descontar_Proporcion_7")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_8", "PLU_Descontar_Proporcion_8")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion_9", "PLU_Descontar_Proporcion_9")
            tableMapping.ColumnMappings.Add("Cod_Perfil_Comentario", "Cod_Perfil_Comentario")
            tableMapping.ColumnMappings.Add("Activar_Coment_Auto", "Activar_Coment_Auto")
            tableMapping.ColumnMappings.Add("Combinable", "Combinable")
            tableMapping.ColumnMappings.Add("Descripcion_Combinado", "Descripcion_Combinado")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado_1", "Precio_Base_Combinado_1")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado_2", "Precio_Base_Combinado_2")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado_3", "Precio_Base_Combinado_3")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado_4", "Precio_Base_Combinado_4")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado_5", "Precio_Base_Combinado_5")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado_1", "Precio_Aux_Combinado_1")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado_2", "Precio_Aux_Combinado_2")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado_3", "Precio_Aux_Combinado_3")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado_4", "Precio_Aux_Combinado_4")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado_5", "Precio_Aux_Combinado_5")
            tableMapping.ColumnMappings.Add("Activar_Siempre_Combinado", "Activar_Siempre_Combinado")
            tableMapping.ColumnMappings.Add("Obligatoriedad_Combinado", "Obligatoriedad_Combinado")
            tableMapping.ColumnMappings.Add("Tipo_Asociacion_Combinado", "Tipo_Asociacion_Combinado")
            tableMapping.ColumnMappings.Add("Depto_Asoc_Combinado", "Depto_Asoc_Combinado")
            tableMapping.ColumnMappings.Add("Maxipantalla_Asoc_Combinado", "Maxipantalla_Asoc_Combinado")
            tableMapping.ColumnMappings.Add("Articulo_Con_Puntos", "Articulo_Con_Puntos")
            tableMapping.ColumnMappings.Add("Puntos_Extras", "Puntos_Extras")
            tableMapping.ColumnMappings.Add("Puntos_Por_Cada_X_Importe", "Puntos_Por_Cada_X_Importe")
            tableMapping.ColumnMappings.Add("Puntos_Regalar_Y_Puntos", "Puntos_Regalar_Y_Puntos")
            tableMapping.ColumnMappings.Add("Articulo_Regalo", "Articulo_Regalo")
            tableMapping.ColumnMappings.Add("Puntos_Necesarios_Art_Regalo", "Puntos_Necesarios_Art_Regalo")
            tableMapping.ColumnMappings.Add("Precio_Modificable", "Precio_Modificable")
            tableMapping.ColumnMappings.Add("Iva", "Iva")
            tableMapping.ColumnMappings.Add("Es_Peso", "Es_Peso")
            tableMapping.ColumnMappings.Add("PMC", "PMC")
            tableMapping.ColumnMappings.Add("UPC", "UPC")
            tableMapping.ColumnMappings.Add("CodigoAsocMenu", "CodigoAsocMenu")
            tableMapping.ColumnMappings.Add("CodigoAsocFastFood", "CodigoAsocFastFood")
            tableMapping.ColumnMappings.Add("zPrecio_Base1_Fastfood", "zPrecio_Base1_Fastfood")
            tableMapping.ColumnMappings.Add("zPrecio_Base2_Fastfood", "zPrecio_Base2_Fastfood")
            tableMapping.ColumnMappings.Add("zPrecio_Base3_Fastfood", "zPrecio_Base3_Fastfood")
            tableMapping.ColumnMappings.Add("zPrecio_Base4_Fastfood", "zPrecio_Base4_Fastfood")
            tableMapping.ColumnMappings.Add("zPrecio_Base5_Fastfood", "zPrecio_Base5_Fastfood")
            tableMapping.ColumnMappings.Add("zRedondear_Precio_Fastfood", "zRedondear_Precio_Fastfood")
            tableMapping.ColumnMappings.Add("Articulo_Dos_Por_Uno", "Articulo_Dos_Por_Uno")
            tableMapping.ColumnMappings.Add("SDO_Por_Cada_Unidad", "SDO_Por_Cada_Unidad")
            tableMapping.ColumnMappings.Add("SDO_Aplicar_x_Unidades", "SDO_Aplicar_x_Unidades")
            tableMapping.ColumnMappings.Add("SDO_Tipo_Aplicar", "SDO_Tipo_Aplicar")
            tableMapping.ColumnMappings.Add("SDO_Plu_Aplicar", "SDO_Plu_Aplicar")
            tableMapping.ColumnMappings.Add("SDO_Depar_Aplicar", "SDO_Depar_Aplicar")
            tableMapping.ColumnMappings.Add("SDO_Tipo_Precio_Aplicar", "SDO_Tipo_Precio_Aplicar")
            tableMapping.ColumnMappings.Add("SDO_Desc_Texto_Oferta", "SDO_Desc_Texto_Oferta")
            tableMapping.ColumnMappings.Add("Activar_Coste_Manual_En_Ventas", "Activar_Coste_Manual_En_Ventas")
            tableMapping.ColumnMappings.Add("Coste_Manual", "Coste_Manual")
            tableMapping.ColumnMappings.Add("Fecha_Inicial_Oferta", "Fecha_Inicial_Oferta")
            tableMapping.ColumnMappings.Add("Fecha_Final_Oferta", "Fecha_Final_Oferta")
            tableMapping.ColumnMappings.Add("Tipo_Oferta_Activa", "Tipo_Oferta_Activa")
            tableMapping.ColumnMappings.Add("Oferta1_Precio", "Oferta1_Precio")
            tableMapping.ColumnMappings.Add("Oferta1_Dto", "Oferta1_Dto")
            tableMapping.ColumnMappings.Add("Oferta2_Cada_x_Uds", "Oferta2_Cada_x_Uds")
            tableMapping.ColumnMappings.Add("Oferta2_x_Uds_Regalo", "Oferta2_x_Uds_Regalo")
            tableMapping.ColumnMappings.Add("Oferta2_Plu_Regalo", "Oferta2_Plu_Regalo")
            tableMapping.ColumnMappings.Add("Oferta2_Descrip_Regalo", "Oferta2_Descrip_Regalo")
            tableMapping.ColumnMappings.Add("Oferta3_Primeras_x_Uds", "Oferta3_Primeras_x_Uds")
            tableMapping.ColumnMappings.Add("Oferta3_TipoPrecio_Primeras", "Oferta3_TipoPrecio_Primeras")
            tableMapping.ColumnMappings.Add("Oferta3_Precio_Primeras", "Oferta3_Precio_Primeras")
            tableMapping.ColumnMappings.Add("Oferta3_Siguientes_x_Uds", "Oferta3_Siguientes_x_Uds")
            tableMapping.ColumnMappings.Add("Oferta3_Precio_Siguientes", "Oferta3_Precio_Siguientes")
            tableMapping.ColumnMappings.Add("Oferta4_Cada_x_Uds", "Oferta4_Cada_x_Uds")
            tableMapping.ColumnMappings.Add("Oferta4_Precio", "Oferta4_Precio")
            tableMapping.ColumnMappings.Add("Tara", "Tara")
            tableMapping.ColumnMappings.Add("Entrada", "Entrada")
            tableMapping.ColumnMappings.Add("CodigoAsocTratamiento", "CodigoAsocTratamiento")
            tableMapping.ColumnMappings.Add("Producto_Servicio", "Producto_Servicio")
            tableMapping.ColumnMappings.Add("Visible_EnTpv", "Visible_EnTpv")
            tableMapping.ColumnMappings.Add("Aplicar_Precio_PorTyc", "Aplicar_Precio_PorTyc")
            tableMapping.ColumnMappings.Add("ConRebajas", "ConRebajas")
            tableMapping.ColumnMappings.Add("Precio_Rebajas_1", "Precio_Rebajas_1")
            tableMapping.ColumnMappings.Add("Dto_Rebajas_1", "Dto_Rebajas_1")
            tableMapping.ColumnMappings.Add("Precio_Rebajas_2", "Precio_Rebajas_2")
            tableMapping.ColumnMappings.Add("Dto_Rebajas_2", "Dto_Rebajas_2")
            tableMapping.ColumnMappings.Add("Precio_Rebajas_3", "Precio_Rebajas_3")
            tableMapping.ColumnMappings.Add("Dto_Rebajas_3", "Dto_Rebajas_3")
            tableMapping.ColumnMappings.Add("Oferta5_Desde_x_Uds_1", "Oferta5_Desde_x_Uds_1")
            tableMapping.ColumnMappings.Add("Oferta5_Hasta_x_Uds_1", "Oferta5_Hasta_x_Uds_1")
            tableMapping.ColumnMappings.Add("Oferta5_Precio_1", "Oferta5_Precio_1")
            tableMapping.ColumnMappings.Add("Oferta5_Descuento_1", "Oferta5_Descuento_1")
            tableMapping.ColumnMappings.Add("Oferta5_Desde_x_Uds_2", "Oferta5_Desde_x_Uds_2")
            tableMapping.ColumnMappings.Add("Oferta5_Hasta_x_Uds_2", "Oferta5_Hasta_x_Uds_2")
            tableMapping.ColumnMappings.Add("Oferta5_Precio_2", "Oferta5_Precio_2")
            tableMapping.ColumnMappings.Add("Oferta5_Descuento_2", "Oferta5_Descuento_2")
            tableMapping.ColumnMappings.Add("Oferta5_Desde_x_Uds_3", "Oferta5_Desde_x_Uds_3")
            tableMapping.ColumnMappings.Add("Oferta5_Hasta_x_Uds_3", "Oferta5_Hasta_x_Uds_3")
            tableMapping.ColumnMappings.Add("Oferta5_Precio_3", "Oferta5_Precio_3")
            tableMapping.ColumnMappings.Add("Oferta5_Descuento_3", "Oferta5_Descuento_3")
            tableMapping.ColumnMappings.Add("Oferta5_Desde_x_Uds_4", "Oferta5_Desde_x_Uds_4")
            tableMapping.ColumnMappings.Add("Oferta5_Hasta_x_Uds_4", "Oferta5_Hasta_x_Uds_4")
            tableMapping.ColumnMappings.Add("Oferta5_Precio_4", "Oferta5_Precio_4")
            tableMapping.ColumnMappings.Add("Oferta5_Descuento_4", "Oferta5_Descuento_4")
            tableMapping.ColumnMappings.Add("CodigoAsocSugerencias", "CodigoAsocSugerencias")
            tableMapping.ColumnMappings.Add("Tamanyo_Plus", "Tamanyo_Plus")
            tableMapping.ColumnMappings.Add("Tamanyo_Plus_Sub", "Tamanyo_Plus_Sub")
            tableMapping.ColumnMappings.Add("Pack_PrecioFijo_SumarPrecio", "Pack_PrecioFijo_SumarPrecio")
            tableMapping.ColumnMappings.Add("CodigoAsocPack", "CodigoAsocPack")
            tableMapping.ColumnMappings.Add("Prefijo_Texto_Oferta", "Prefijo_Texto_Oferta")
            tableMapping.ColumnMappings.Add("CodigoAsocPerfilSuplementos", "CodigoAsocPerfilSuplementos")
            tableMapping.ColumnMappings.Add("Dto1", "Dto1")
            tableMapping.ColumnMappings.Add("Dto2", "Dto2")
            tableMapping.ColumnMappings.Add("Dto3", "Dto3")
            tableMapping.ColumnMappings.Add("Dto4", "Dto4")
            tableMapping.ColumnMappings.Add("Dto5", "Dto5")
            tableMapping.ColumnMappings.Add("AplicarDtosDelArticuloEn_Proporciones", "AplicarDtosDelArticuloEn_Proporciones")
            tableMapping.ColumnMappings.Add("AplicarDtosDelArticuloEn_Combinados", "AplicarDtosDelArticuloEn_Combinados")
            tableMapping.ColumnMappings.Add("Oferta2_Dep_Regalo", "Oferta2_Dep_Regalo")
            tableMapping.ColumnMappings.Add("NO_VenderComoInvitacion", "NO_VenderComoInvitacion")
            tableMapping.ColumnMappings.Add("AplicarDtosDelArticuloEn_Fastfood", "AplicarDtosDelArticuloEn_Fastfood1")
            tableMapping.ColumnMappings.Add("AplicarDtosDelArticuloEn_Tratamientos", "AplicarDtosDelArticuloEn_Tratamientos1")
            tableMapping.ColumnMappings.Add("Oferta2_TipoPrecio_Primeras", "Oferta2_TipoPrecio_Primeras")
            tableMapping.ColumnMappings.Add("RegimenIvaForzado", "RegimenIvaForzado")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos.My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Perfil, Cod_Articulo, Posicion_Pantalla, Descripcion, Cod_Depto_Venta, Nivel_Impresion, Tipo_Agrupacion_General, Nivel_Impresion_Sub, Tipo_Agrupacion_General_Sub, Ruta_Grafico, Descripcion_Abreviada, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Descripcion_Graf_Lin_1, Descripcion_Graf_Lin_2, Descripcion_Graf_Lin_3, Color_Fondo, Color_Letra, Descripcion_Ticket, Descripcion_Display, Descripcion_Cocina, Cod_Iva_Venta, Impresoras_Aux, Vendible, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Es_Articulo_Vendible_TPV, Descripcion_Libre, Confimacion_Precio, No_Imprimir_Ticket_Si_Valor_Cero, No_Avisar_Si_Precio_O_Unid_Cero, Avisar_Modif_Precio_Peso, PVP1, PVP2, PVP3, PVP4, PVP5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Descripcion_Proporcion_1, Activar_Proporcion_2, Activar_Proporcion_3, Activar_Proporcion_4, Activar_Proporcion_5, Activar_Proporcion_6, Activar_Proporcion_7, Activar_Proporcion_8, Activar_Proporcion_9, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Cantidad_Descontar_Proporcion_2, Cantidad_Descontar_Proporcion_3, Cantidad_Descontar_Proporcion_4, Cantidad_Descontar_Proporcion_5, Cantidad_Descontar_Proporcion_6, Cantidad_Descontar_Proporcion_7, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Cantidad_Descontar_Proporcion_8, Cantidad_Descontar_Proporcion_9, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Descripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, PVP1_Proporcion_2, PVP1_Proporcion_3, PVP1_Proporcion_4, PVP1_Proporcion_5, PVP1_Proporcion_6, PVP1_Proporcion_7, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         PVP1_Proporcion_8, PVP1_Proporcion_9, PVP2_Proporcion_2, PVP2_Proporcion_3, PVP2_Proporcion_4, PVP2_Proporcion_5, PVP2_Proporcion_6, PVP2_Proporcion_7, PVP2_Proporcion_8, PVP2_Proporcion_9, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         PVP3_Proporcion_2, PVP3_Proporcion_3, PVP3_Proporcion_4, PVP3_Proporcion_5, PVP3_Proporcion_6, PVP3_Proporcion_7, PVP3_Proporcion_8, PVP3_Proporcion_9, PVP4_Proporcion_2, PVP4_Proporcion_3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         PVP4_Proporcion_4, PVP4_Proporcion_5, PVP4_Proporcion_6, PVP4_Proporcion_7, PVP4_Proporcion_8, PVP4_Proporcion_9, PVP5_Proporcion_2, PVP5_Proporcion_3, PVP5_Proporcion_4, PVP5_Proporcion_5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         PVP5_Proporcion_6, PVP5_Proporcion_7, PVP5_Proporcion_8, PVP5_Proporcion_9, PLU_Descontar_Proporcion_2, PLU_Descontar_Proporcion_3, PLU_Descontar_Proporcion_4, PLU_Descontar_Proporcion_5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         PLU_Descontar_Proporcion_6, PLU_Descontar_Proporcion_7, PLU_Descontar_Proporcion_8, PLU_Descontar_Proporcion_9, Cod_Perfil_Comentario, Activar_Coment_Auto, Combinable, Descripcion_Combinado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Precio_Base_Combinado_1, Precio_Base_Combinado_2, Precio_Base_Combinado_3, Precio_Base_Combinado_4, Precio_Base_Combinado_5, Precio_Aux_Combinado_1, Precio_Aux_Combinado_2, Precio_Aux_Combinado_3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Precio_Aux_Combinado_4, Precio_Aux_Combinado_5, Activar_Siempre_Combinado, Obligatoriedad_Combinado, Tipo_Asociacion_Combinado, Depto_Asoc_Combinado, Maxipantalla_Asoc_Combinado, Articulo_Con_Puntos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Puntos_Extras, Puntos_Por_Cada_X_Importe, Puntos_Regalar_Y_Puntos, Articulo_Regalo, Puntos_Necesarios_Art_Regalo, Precio_Modificable, Iva, Es_Peso, PMC, UPC, CodigoAsocMenu, CodigoAsocFastFood, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         zPrecio_Base1_Fastfood, zPrecio_Base2_Fastfood, zPrecio_Base3_Fastfood, zPrecio_Base4_Fastfood, zPrecio_Base5_Fastfood, zRedondear_Precio_Fastfood, Articulo_Dos_Por_Uno, SDO_Por_Cada_Unidad, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         SDO_Aplicar_x_Unidades, SDO_Tipo_Aplicar, SDO_Plu_Aplicar, SDO_Depar_Aplicar, SDO_Tipo_Precio_Aplicar, SDO_Desc_Texto_Oferta, Activar_Coste_Manual_En_Ventas, Coste_Manual, Fecha_Inicial_Oferta, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Fecha_Final_Oferta, Tipo_Oferta_Activa, Oferta1_Precio, Oferta1_Dto, Oferta2_Cada_x_Uds, Oferta2_x_Uds_Regalo, Oferta2_Plu_Regalo, Oferta2_Descrip_Regalo, Oferta3_Primeras_x_Uds, Oferta3_TipoPrecio_Primeras, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Oferta3_Precio_Primeras, Oferta3_Siguientes_x_Uds, Oferta3_Precio_Siguientes, Oferta4_Cada_x_Uds, Oferta4_Precio, Tara, Entrada, CodigoAsocTratamiento, Producto_Servicio, Visible_EnTpv, Aplicar_Precio_PorTyc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         ConRebajas, Precio_Rebajas_1, Dto_Rebajas_1, Precio_Rebajas_2, Dto_Rebajas_2, Precio_Rebajas_3, Dto_Rebajas_3, Oferta5_Desde_x_Uds_1, Oferta5_Hasta_x_Uds_1, Oferta5_Precio_1, Oferta5_Descuento_1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Oferta5_Desde_x_Uds_2, Oferta5_Hasta_x_Uds_2, Oferta5_Precio_2, Oferta5_Descuento_2, Oferta5_Desde_x_Uds_3, Oferta5_Hasta_x_Uds_3, Oferta5_Precio_3, Oferta5_Descuento_3, Oferta5_Desde_x_Uds_4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Oferta5_Hasta_x_Uds_4, Oferta5_Precio_4, Oferta5_Descuento_4, CodigoAsocSugerencias, Tamanyo_Plus, Tamanyo_Plus_Sub, Pack_PrecioFijo_SumarPrecio, CodigoAsocPack, Prefijo_Texto_Oferta, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         CodigoAsocPerfilSuplementos, Dto1, Dto2, Dto3, Dto4, Dto5, AplicarDtosDelArticuloEn_Proporciones, AplicarDtosDelArticuloEn_Combinados, AplicarDtosDelArticuloEn_Fastfood, AplicarDtosDelArticuloEn_Tratamientos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Oferta2_Dep_Regalo, NO_VenderComoInvitacion, Oferta2_TipoPrecio_Primeras, RegimenIvaForzado"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Tpv_ArticulosPerfil"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPerfilesTpv.Tpv_ArticulosPerfilDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsPerfilesTpv.Tpv_ArticulosPerfilDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPerfilesTpv.Tpv_ArticulosPerfilDataTable = New DsPerfilesTpv.Tpv_ArticulosPerfilDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
