Option Strict Off
Option Explicit On


Namespace DsDocumentosTableAdapters
    
    Partial Public Class SubLineasVisualesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Tipo As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Suplemento As Decimal, ByVal Total_Sin_Dto_Linea As Decimal, ByVal Dto1_Pct As Decimal, ByVal Dto2_Pct As Decimal, ByVal Dto1_Importe As Decimal, ByVal Total_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Total_Con_Rec_Dto_Stock As Decimal, ByVal Total_Real_Linea As Decimal, ByVal IVA As Decimal, ByVal Base As Decimal, ByVal Importe_IVA As Decimal, ByVal IVA_Incluido As Boolean, ByVal Departamento As Decimal, ByVal Departamento_Principal As Decimal, ByVal Empleado As Decimal, ByVal Turno As Decimal, ByVal Hora As Date, ByVal Invitacion As Boolean, ByVal Personal As Boolean, ByVal Linea_Pax_Auto As Boolean, ByVal Regalo As Boolean, ByVal Hora_Feliz As Boolean, ByVal Precio_Manual As Boolean, ByVal Dos_Por_Uno As Boolean, ByVal Entrada As Boolean, ByVal Imprimir_Linea As Boolean, ByVal Listar_Informes As Boolean, ByVal Listada_Slip As Boolean, ByVal Precio_Teorico_Venta As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal Tipo_De_Auxiliar As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String, ByVal Departamento_Aux_Combinado As Decimal, ByVal Departamento_Principal_Aux_Combinado As Decimal, ByVal Precio_Base_Combinado As Decimal, ByVal Precio_Aux_Combinado As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto_Stock As Decimal, ByVal Total_Base_Comb_Real_Linea As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto_Stock As Decimal, ByVal Total_Aux_Comb_Real_Linea As Decimal, ByVal PMC_Base_Combinado As Decimal, ByVal UPC_Base_Combinado As Decimal, ByVal PMC_Aux_Combinado As Decimal, ByVal UPC_Aux_Combinado As Decimal, ByVal Num_Proporcion As Decimal, ByVal Uds_Proporcion As Decimal, ByVal PLU_Descontar_Proporcion As Decimal, ByVal Tipo_Desglose As Decimal, ByVal Mitad_Base_Comun As Decimal, ByVal Tipo_Venta1 As Decimal, ByVal Tipo_Venta2 As Decimal, ByVal Tipo_Venta3 As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Nivel_Impresion As Decimal, ByVal Puntos_PLU As Decimal, ByVal Puntos_Por_x_Importe As Decimal, ByVal Puntos_Regalar_x_Puntos As Decimal, ByVal Total_Puntos_Linea As Decimal, ByVal Puntos_Regalo As Decimal, ByVal Puntos_Regalo_Suplemento As Decimal, ByVal Total_Puntos_Regalo As Decimal, ByVal Num_Albaran As Decimal, ByVal Terminal_Albaran As Decimal, ByVal Fecha_Albaran As Date, ByVal Tipo_Vip As Decimal, ByVal Servicio_Domicilio As Boolean, ByVal Oferta As Boolean, ByVal Descrip_Oferta_Tda As String, ByVal Articulo_De_Peso As Boolean, ByVal Tara As Decimal, ByVal Tara_Predefinida As Boolean, ByVal RelacionesPublicas As Decimal, ByVal Consumicion As Boolean, ByVal Numero_Consumicion As Decimal, ByVal Producto_Servicio As Decimal, ByVal Tipo_Bono As Decimal, ByVal Numero_Bono As Decimal, ByVal Tipo_Recarga As Decimal, ByVal Recarga_HistTerm As Decimal, ByVal Recarga_HistNum As Decimal, ByVal Rebajas As Boolean, ByVal Temporada As String, ByVal Temporada_Activa As String, ByVal TyC As Boolean, ByVal TyCD1 As Decimal, ByVal TyCD2 As Decimal, ByVal TyCD3 As Decimal, ByVal ConSuplementos As Boolean, ByVal Balanza_Fichero As Boolean, ByVal Num_Transaccion_Balanza As String, ByVal GUID_Descuento() As Byte, ByVal GUID_Item() As Byte, ByVal Motivo_Invitacion As String, ByVal Tipo_Opcion_Idioma As Decimal, ByVal Vending As Boolean, ByVal Jalsavelnda As Boolean, ByVal Peso_Aproximado As Boolean, ByVal Weblink As Boolean, ByVal EmpleadoQueEfectuaLaInvitacion As Decimal, ByVal Codigo_Iva As Decimal, ByVal LoyaltyId As String, ByVal ExencionIVA As Integer, ByVal RegimenIvaForzado As Integer, ByVal Serie_Albaran As String, ByVal Dto2_Importe As Decimal, ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Suplemento As Decimal, ByVal Original_Total_Sin_Dto_Linea As Decimal, ByVal Original_Dto1_Pct As Decimal, ByVal Original_Dto2_Pct As Decimal, ByVal Original_Dto1_Importe As Decimal, ByVal Original_Total_Linea As Decimal, ByVal Original_Total_Con_Rec_Dto As Decimal, ByVal Original_Total_Con_Rec_Dto_Stock As Decimal, ByVal Original_Total_Real_Linea As Decimal, ByVal Original_IVA As Decimal, ByVal Original_Base As Decimal, ByVal Original_Importe_IVA As Decimal, ByVal Original_IVA_Incluido As Boolean, ByVal Original_Departamento As Decimal, ByVal Original_Departamento_Principal As Decimal, ByVal Original_Empleado As Decimal, ByVal Original_Turno As Decimal, ByVal Original_Hora As Date, ByVal Original_Invitacion As Boolean, ByVal Original_Personal As Boolean, ByVal Original_Linea_Pax_Auto As Boolean, ByVal Original_Regalo As Boolean, ByVal Original_Hora_Feliz As Boolean, ByVal Original_Precio_Manual As Boolean, ByVal Original_Dos_Por_Uno As Boolean, ByVal Original_Entrada As Boolean, ByVal Original_Imprimir_Linea As Boolean, ByVal Original_Listar_Informes As Boolean, ByVal Original_Listada_Slip As Boolean, ByVal Original_Precio_Teorico_Venta As Decimal, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_Tipo_De_Auxiliar As Decimal, ByVal Original_PLU_Aux_Combinado As Decimal, ByVal Original_Descripcion_Base As String, ByVal Original_Descripcion_Auxiliar As String, ByVal Original_Departamento_Aux_Combinado As Decimal, ByVal Original_Departamento_Principal_Aux_Combinado As Decimal, ByVal Original_Precio_Base_Combinado As Decimal, ByVal Original_Precio_Aux_Combinado As Decimal, ByVal Original_Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Original_Total_Base_Comb_Con_Rec_Dto_Stock As Decimal, ByVal Original_Total_Base_Comb_Real_Linea As Decimal, ByVal Original_Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal Original_Total_Aux_Comb_Con_Rec_Dto_Stock As Decimal, ByVal Original_Total_Aux_Comb_Real_Linea As Decimal, ByVal Original_PMC_Base_Combinado As Decimal, ByVal Original_UPC_Base_Combinado As Decimal, ByVal Original_PMC_Aux_Combinado As Decimal, ByVal Original_UPC_Aux_Combinado As Decimal, ByVal Original_Num_Proporcion As Decimal, ByVal Original_Uds_Proporcion As Decimal, ByVal Original_PLU_Descontar_Proporcion As Decimal, ByVal Original_Tipo_Desglose As Decimal, ByVal Original_Mitad_Base_Comun As Decimal, ByVal Original_Tipo_Venta1 As Decimal, ByVal Original_Tipo_Venta2 As Decimal, ByVal Original_Tipo_Venta3 As Decimal, ByVal Original_Tipo_Agrupacion_General As Decimal, ByVal Original_Nivel_Impresion As Decimal, ByVal Original_Puntos_PLU As Decimal, ByVal Original_Puntos_Por_x_Importe As Decimal, ByVal Original_Puntos_Regalar_x_Puntos As Decimal, ByVal Original_Total_Puntos_Linea As Decimal, ByVal Original_Puntos_Regalo As Decimal, ByVal Original_Puntos_Regalo_Suplemento As Decimal, ByVal Original_Total_Puntos_Regalo As Decimal, ByVal Original_Num_Albaran As Decimal, ByVal Original_Terminal_Albaran As Decimal, ByVal Original_Fecha_Albaran As Date, ByVal Original_Tipo_Vip As Decimal, ByVal Original_Servicio_Domicilio As Boolean, ByVal Original_Oferta As Boolean, ByVal Original_Descrip_Oferta_Tda As String, ByVal Original_Articulo_De_Peso As Boolean, ByVal Original_Tara As Decimal, ByVal Original_Tara_Predefinida As Boolean, ByVal Original_RelacionesPublicas As Decimal, ByVal Original_Consumicion As Boolean, ByVal Original_Numero_Consumicion As Decimal, ByVal Original_Producto_Servicio As Decimal, ByVal Original_Tipo_Bono As Decimal, ByVal Original_Numero_Bono As Decimal, ByVal Original_Tipo_Recarga As Decimal, ByVal Original_Recarga_HistTerm As Decimal, ByVal Original_Recarga_HistNum As Decimal, ByVal Original_Rebajas As Boolean, ByVal Original_Temporada As String, ByVal Original_Temporada_Activa As String, ByVal Original_TyC As Boolean, ByVal Original_TyCD1 As Decimal, ByVal Original_TyCD2 As Decimal, ByVal Original_TyCD3 As Decimal, ByVal Original_ConSuplementos As Boolean, ByVal Original_Balanza_Fichero As Boolean, ByVal Original_Num_Transaccion_Balanza As String, ByVal Original_GUID_Descuento() As Byte, ByVal Original_GUID_Item() As Byte, ByVal Original_Motivo_Invitacion As String, ByVal Original_Tipo_Opcion_Idioma As Decimal, ByVal Original_Vending As Boolean, ByVal Original_Jalsavelnda As Boolean, ByVal Original_Peso_Aproximado As Boolean, ByVal Original_Weblink As Boolean, ByVal Original_EmpleadoQueEfectuaLaInvitacion As Decimal, ByVal Original_Codigo_Iva As Decimal, ByVal Original_LoyaltyId As String, ByVal Original_ExencionIVA As Integer, ByVal Original_RegimenIvaForzado As Integer, ByVal Original_Serie_Albaran As String, ByVal Original_Dto2_Importe As Decimal) As Integer
            Return Me.Update(Original_Serie, Original_Numero, Original_Linea, Tipo, Terminal, Fecha, PLU, Descripcion, Unidades, Precio, Suplemento, Total_Sin_Dto_Linea, Dto1_Pct, Dto2_Pct, Dto1_Importe, Total_Linea, Total_Con_Rec_Dto, Total_Con_Rec_Dto_Stock, Total_Real_Linea, IVA, Base, Importe_IVA, IVA_Incluido, Departamento, Departamento_Principal, Empleado, Turno, Hora, Invitacion, Personal, Linea_Pax_Auto, Regalo, Hora_Feliz, Precio_Manual, Dos_Por_Uno, Entrada, Imprimir_Linea, Listar_Informes, Listada_Slip, Precio_Teorico_Venta, PMC, UPC, Tipo_De_Auxiliar, PLU_Aux_Combinado, Descripcion_Base, Descripcion_Auxiliar, Departamento_Aux_Combinado, Departamento_Principal_Aux_Combinado, Precio_Base_Combinado, Precio_Aux_Combinado, Total_Base_Comb_Con_Rec_Dto, Total_Base_Comb_Con_Rec_Dto_Stock, Total_Base_Comb_Real_Linea, Total_Aux_Comb_Con_Rec_Dto, Total_Aux_Comb_Con_Rec_Dto_Stock, Total_Aux_Comb_Real_Linea, PMC_Base_Combinado, UPC_Base_Combinado, PMC_Aux_Combinado, UPC_Aux_Combinado, Num_Proporcion, Uds_Proporcion, PLU_Descontar_Proporcion, Tipo_Desglose, Mitad_Base_Comun, Tipo_Venta1, Tipo_Venta2, Tipo_Venta3, Tipo_Agrupacion_General, Nivel_Impresion, Puntos_PLU, Puntos_Por_x_Importe, Puntos_Regalar_x_Puntos, Total_Puntos_Linea, Puntos_Regalo, Puntos_Regalo_Suplemento, Total_Puntos_Regalo, Num_Albaran, Terminal_Albaran, Fecha_Albaran, Tipo_Vip, Servicio_Domicilio, Oferta, Descrip_Oferta_Tda, Articulo_De_Peso, Tara, Tara_Predefinida, RelacionesPublicas, Consumicion, Numero_Consumicion, Producto_Servicio, Tipo_Bono, Numero_Bono, Tipo_Recarga, Recarga_HistTerm, Recarga_HistNum, Rebajas, Temporada, Temporada_Activa, TyC, TyCD1, TyCD2, TyCD3, ConSuplementos, Balanza_Fichero, Num_Transaccion_Balanza, GUID_Descuento, GUID_Item, Motivo_Invitacion, Tipo_Opcion_Idioma, Vending, Jalsavelnda, Peso_Aproximado, Weblink, EmpleadoQueEfectuaLaInvitacion, Codigo_Iva, LoyaltyId, ExencionIVA, RegimenIvaForzado, Serie_Albaran, Dto2_Importe, Original_Serie, Original_Numero, Original_Linea, Original_Tipo, Original_Terminal, Original_Fecha, Original_PLU, Original_Descripcion, Original_Unidades, Original_Precio, Original_Suplemento, Original_Total_Sin_Dto_Linea, Original_Dto1_Pct, Original_Dto2_Pct, Original_Dto1_Importe, Original_Total_Linea, Original_Total_Con_Rec_Dto, Original_Total_Con_Rec_Dto_Stock, Original_Total_Real_Linea, Original_IVA, Original_Base, Original_Importe_IVA, Original_IVA_Incluido, Original_Departamento, Original_Departamento_Principal, Original_Empleado, Original_Turno, Original_Hora, Original_Invitacion, Original_Personal, Original_Linea_Pax_Auto, Original_Regalo, Original_Hora_Feliz, Original_Precio_Manual, Original_Dos_Por_Uno, Original_Entrada, Original_Imprimir_Linea, Original_Listar_Informes, Original_Listada_Slip, Original_Precio_Teorico_Venta, Original_PMC, Original_UPC, Original_Tipo_De_Auxiliar, Original_PLU_Aux_Combinado, Original_Descripcion_Base, Original_Descripcion_Auxiliar, Original_Departamento_Aux_Combinado, Original_Departamento_Principal_Aux_Combinado, Original_Precio_Base_Combinado, Original_Precio_Aux_Combinado, Original_Total_Base_Comb_Con_Rec_Dto, Original_Total_Base_Comb_Con_Rec_Dto_Stock, Original_Total_Base_Comb_Real_Linea, Original_Total_Aux_Comb_Con_Rec_Dto, Original_Total_Aux_Comb_Con_Rec_Dto_Stock, Original_Total_Aux_Comb_Real_Linea, Original_PMC_Base_Combinado, Original_UPC_Base_Combinado, Original_PMC_Aux_Combinado, Original_UPC_Aux_Combinado, Original_Num_Proporcion, Original_Uds_Proporcion, Original_PLU_Descontar_Proporcion, Original_Tipo_Desglose, Original_Mitad_Base_Comun, Original_Tipo_Venta1, Original_Tipo_Venta2, Original_Tipo_Venta3, Original_Tipo_Agrupacion_General, Original_Nivel_Impresion, Original_Puntos_PLU, Original_Puntos_Por_x_Importe, Original_Puntos_Regalar_x_Puntos, Original_Total_Puntos_Linea, Original_Puntos_Regalo, Original_Puntos_Regalo_Suplemento, Original_Total_Puntos_Regalo, Original_Num_Albaran, Original_Terminal_Albaran, Original_Fecha_Albaran, Original_Tipo_Vip, Original_Servicio_Domicilio, Original_Oferta, Original_Descrip_Oferta_Tda, Original_Articulo_De_Peso, Original_Tara, Original_Tara_Predefinida, Original_RelacionesPublicas, Original_Consumicion, Original_Numero_Consumicion, Original_Producto_Servicio, Original_Tipo_Bono, Original_Numero_Bono, Original_Tipo_Recarga, Original_Recarga_HistTerm, Original_Recarga_HistNum, Original_Rebajas, Original_Temporada, Original_Temporada_Activa, Original_TyC, Original_TyCD1, Original_TyCD2, Original_TyCD3, Original_ConSuplementos, Original_Balanza_Fichero, Original_Num_Transaccion_Balanza, Original_GUID_Descuento, Original_GUID_Item, Original_Motivo_Invitacion, Original_Tipo_Opcion_Idioma, Original_Vending, Original_Jalsavelnda, Original_Peso_Aproximado, Original_Weblink, Original_EmpleadoQueEfectuaLaInvitacion, Original_Codigo_Iva, Original_LoyaltyId, Original_ExencionIVA, Original_RegimenIvaForzado, Original_Serie_Albaran, Original_Dto2_Importe)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(true), _
     Global.System.ComponentModel.DataObjectAttribute(true), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Partial Public Class VistaConsumosClientesTPVTableAdapter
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
            tableMapping.DataSetTable = "VistaConsumosClientesTPV"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("PLU", "PLU")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Base", "Base")
            tableMapping.ColumnMappings.Add("Importe_IVA", "Importe_IVA")
            tableMapping.ColumnMappings.Add("IVA_Incluido", "IVA_Incluido")
            tableMapping.ColumnMappings.Add("Total_Linea", "Total_Linea")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("CodFamilia", "CodFamilia")
            tableMapping.ColumnMappings.Add("CodSubfamilia", "CodSubfamilia")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Codigo_Marca", "Codigo_Marca")
            tableMapping.ColumnMappings.Add("Codigo_TipoArticulo", "Codigo_TipoArticulo")
            tableMapping.ColumnMappings.Add("PMC", "PMC")
            tableMapping.ColumnMappings.Add("PLU_Aux_Combinado", "PLU_Aux_Combinado")
            tableMapping.ColumnMappings.Add("Descripcion_Base", "Descripcion_Base")
            tableMapping.ColumnMappings.Add("Descripcion_Auxiliar", "Descripcion_Auxiliar")
            tableMapping.ColumnMappings.Add("Total_Base_Comb_Con_Rec_Dto", "Total_Base_Comb_Con_Rec_Dto")
            tableMapping.ColumnMappings.Add("Total_Aux_Comb_Con_Rec_Dto", "Total_Aux_Comb_Con_Rec_Dto")
            tableMapping.ColumnMappings.Add("Total_Con_Rec_Dto", "Total_Con_Rec_Dto")
            tableMapping.ColumnMappings.Add("IVA", "IVA")
            tableMapping.ColumnMappings.Add("Total_Aux_Comb_Real_Linea", "Total_Aux_Comb_Real_Linea")
            tableMapping.ColumnMappings.Add("Total_Base_Comb_Real_Linea", "Total_Base_Comb_Real_Linea")
            tableMapping.ColumnMappings.Add("Total_Real_Linea", "Total_Real_Linea")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Serie, Numero, Linea, Tipo, Terminal, Fecha, PLU, Unidades, Precio, Base, I"& _
                "mporte_IVA, IVA_Incluido, Total_Linea, Codigo_Cliente, CodFamilia, CodSubfamili"& _
                "a, Descripcion, Codigo_Marca, Codigo_TipoArticulo, PMC, PLU_Aux_Combinado, Desc"& _
                "ripcion_Base, Descripcion_Auxiliar, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb"& _
                "_Con_Rec_Dto, Total_Con_Rec_Dto, IVA, Total_Aux_Comb_Real_Linea, Total_Base_Com"& _
                "b_Real_Linea, Total_Real_Linea FROM dbo.VistaConsumosClientesTPV"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDocumentos.VistaConsumosClientesTPVDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsDocumentos.VistaConsumosClientesTPVDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDocumentos.VistaConsumosClientesTPVDataTable = New DsDocumentos.VistaConsumosClientesTPVDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
