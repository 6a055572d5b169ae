Namespace DsDocumentosTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SubLineasAlbaranTableAdapter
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
            tableMapping.DataSetTable = "SubLineasAlbaran"
            tableMapping.ColumnMappings.Add("CodSerie", "CodSerie")
            tableMapping.ColumnMappings.Add("CodNumero", "CodNumero")
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("PLU", "PLU")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Suplemento", "Suplemento")
            tableMapping.ColumnMappings.Add("Dto1_Pct", "Dto1_Pct")
            tableMapping.ColumnMappings.Add("Dto2_Pct", "Dto2_Pct")
            tableMapping.ColumnMappings.Add("Dto1_Importe", "Dto1_Importe")
            tableMapping.ColumnMappings.Add("Dto2_Importe", "Dto2_Importe")
            tableMapping.ColumnMappings.Add("Total_Linea", "Total_Linea")
            tableMapping.ColumnMappings.Add("Total_Con_Rec_Dto", "Total_Con_Rec_Dto")
            tableMapping.ColumnMappings.Add("IVA", "IVA")
            tableMapping.ColumnMappings.Add("Base", "Base")
            tableMapping.ColumnMappings.Add("Importe_IVA", "Importe_IVA")
            tableMapping.ColumnMappings.Add("IVA_Incluido", "IVA_Incluido")
            tableMapping.ColumnMappings.Add("Departamento", "Departamento")
            tableMapping.ColumnMappings.Add("Departamento_Principal", "Departamento_Principal")
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("Turno", "Turno")
            tableMapping.ColumnMappings.Add("Hora", "Hora")
            tableMapping.ColumnMappings.Add("Invitacion", "Invitacion")
            tableMapping.ColumnMappings.Add("Personal", "Personal")
            tableMapping.ColumnMappings.Add("Linea_Pax_Auto", "Linea_Pax_Auto")
            tableMapping.ColumnMappings.Add("Regalo", "Regalo")
            tableMapping.ColumnMappings.Add("Hora_Feliz", "Hora_Feliz")
            tableMapping.ColumnMappings.Add("Precio_Manual", "Precio_Manual")
            tableMapping.ColumnMappings.Add("Dos_Por_Uno", "Dos_Por_Uno")
            tableMapping.ColumnMappings.Add("Entrada", "Entrada")
            tableMapping.ColumnMappings.Add("Imprimir_Linea", "Imprimir_Linea")
            tableMapping.ColumnMappings.Add("Listar_Informes", "Listar_Informes")
            tableMapping.ColumnMappings.Add("Listada_Slip", "Listada_Slip")
            tableMapping.ColumnMappings.Add("Precio_Teorico_Venta", "Precio_Teorico_Venta")
            tableMapping.ColumnMappings.Add("PMC", "PMC")
            tableMapping.ColumnMappings.Add("UPC", "UPC")
            tableMapping.ColumnMappings.Add("Tipo_De_Auxiliar", "Tipo_De_Auxiliar")
            tableMapping.ColumnMappings.Add("PLU_Aux_Combinado", "PLU_Aux_Combinado")
            tableMapping.ColumnMappings.Add("Descripcion_Base", "Descripcion_Base")
            tableMapping.ColumnMappings.Add("Descripcion_Auxiliar", "Descripcion_Auxiliar")
            tableMapping.ColumnMappings.Add("Departamento_Aux_Combinado", "Departamento_Aux_Combinado")
            tableMapping.ColumnMappings.Add("Departamento_Principal_Aux_Combinado", "Departamento_Principal_Aux_Combinado")
            tableMapping.ColumnMappings.Add("Precio_Base_Combinado", "Precio_Base_Combinado")
            tableMapping.ColumnMappings.Add("Precio_Aux_Combinado", "Precio_Aux_Combinado")
            tableMapping.ColumnMappings.Add("Total_Base_Comb_Con_Rec_Dto", "Total_Base_Comb_Con_Rec_Dto")
            tableMapping.ColumnMappings.Add("Total_Aux_Comb_Con_Rec_Dto", "Total_Aux_Comb_Con_Rec_Dto")
            tableMapping.ColumnMappings.Add("PMC_Base_Combinado", "PMC_Base_Combinado")
            tableMapping.ColumnMappings.Add("UPC_Base_Combinado", "UPC_Base_Combinado")
            tableMapping.ColumnMappings.Add("PMC_Aux_Combinado", "PMC_Aux_Combinado")
            tableMapping.ColumnMappings.Add("UPC_Aux_Combinado", "UPC_Aux_Combinado")
            tableMapping.ColumnMappings.Add("Num_Proporcion", "Num_Proporcion")
            tableMapping.ColumnMappings.Add("Uds_Proporcion", "Uds_Proporcion")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion", "PLU_Descontar_Proporcion")
            tableMapping.ColumnMappings.Add("Tipo_Desglose", "Tipo_Desglose")
            tableMapping.ColumnMappings.Add("Mitad_Base_Comun", "Mitad_Base_Comun")
            tableMapping.ColumnMappings.Add("Tipo_Venta1", "Tipo_Venta1")
            tableMapping.ColumnMappings.Add("Tipo_Venta2", "Tipo_Venta2")
            tableMapping.ColumnMappings.Add("Tipo_Venta3", "Tipo_Venta3")
            tableMapping.ColumnMappings.Add("Tipo_Agrupacion_General", "Tipo_Agrupacion_General")
            tableMapping.ColumnMappings.Add("Nivel_Impresion", "Nivel_Impresion")
            tableMapping.ColumnMappings.Add("Puntos_PLU", "Puntos_PLU")
            tableMapping.ColumnMappings.Add("Puntos_Por_x_Importe", "Puntos_Por_x_Importe")
            tableMapping.ColumnMappings.Add("Puntos_Regalar_x_Puntos", "Puntos_Regalar_x_Puntos")
            tableMapping.ColumnMappings.Add("Total_Puntos_Linea", "Total_Puntos_Linea")
            tableMapping.ColumnMappings.Add("Puntos_Regalo", "Puntos_Regalo")
            tableMapping.ColumnMappings.Add("Puntos_Regalo_Suplemento", "Puntos_Regalo_Suplemento")
            tableMapping.ColumnMappings.Add("Total_Puntos_Regalo", "Total_Puntos_Regalo")
            tableMapping.ColumnMappings.Add("Num_Albaran", "Num_Albaran")
            tableMapping.ColumnMappings.Add("Terminal_Albaran", "Terminal_Albaran")
            tableMapping.ColumnMappings.Add("Fecha_Albaran", "Fecha_Albaran")
            tableMapping.ColumnMappings.Add("Tipo_Vip", "Tipo_Vip")
            tableMapping.ColumnMappings.Add("Servicio_Domicilio", "Servicio_Domicilio")
            tableMapping.ColumnMappings.Add("Oferta", "Oferta")
            tableMapping.ColumnMappings.Add("Total_Con_Rec_Dto_Stock", "Total_Con_Rec_Dto_Stock")
            tableMapping.ColumnMappings.Add("Total_Base_Comb_Con_Rec_Dto_Stock", "Total_Base_Comb_Con_Rec_Dto_Stock")
            tableMapping.ColumnMappings.Add("Total_Aux_Comb_Con_Rec_Dto_Stock", "Total_Aux_Comb_Con_Rec_Dto_Stock")
            tableMapping.ColumnMappings.Add("Descrip_Oferta_Tda", "Descrip_Oferta_Tda")
            tableMapping.ColumnMappings.Add("Articulo_De_Peso", "Articulo_De_Peso")
            tableMapping.ColumnMappings.Add("Tara", "Tara")
            tableMapping.ColumnMappings.Add("Tara_Predefinida", "Tara_Predefinida")
            tableMapping.ColumnMappings.Add("RelacionesPublicas", "RelacionesPublicas")
            tableMapping.ColumnMappings.Add("Consumicion", "Consumicion")
            tableMapping.ColumnMappings.Add("Total_Sin_Dto_Linea", "Total_Sin_Dto_Linea")
            tableMapping.ColumnMappings.Add("Numero_Consumicion", "Numero_Consumicion")
            tableMapping.ColumnMappings.Add("Producto_Servicio", "Producto_Servicio")
            tableMapping.ColumnMappings.Add("Tipo_Bono", "Tipo_Bono")
            tableMapping.ColumnMappings.Add("Numero_Bono", "Numero_Bono")
            tableMapping.ColumnMappings.Add("Tipo_Recarga", "Tipo_Recarga")
            tableMapping.ColumnMappings.Add("Recarga_HistTerm", "Recarga_HistTerm")
            tableMapping.ColumnMappings.Add("Recarga_HistNum", "Recarga_HistNum")
            tableMapping.ColumnMappings.Add("Total_Real_Linea", "Total_Real_Linea")
            tableMapping.ColumnMappings.Add("Total_Base_Comb_Real_Linea", "Total_Base_Comb_Real_Linea")
            tableMapping.ColumnMappings.Add("Total_Aux_Comb_Real_Linea", "Total_Aux_Comb_Real_Linea")
            tableMapping.ColumnMappings.Add("TyC", "TyC")
            tableMapping.ColumnMappings.Add("TyCD1", "TyCD1")
            tableMapping.ColumnMappings.Add("TyCD2", "TyCD2")
            tableMapping.ColumnMappings.Add("TyCD3", "TyCD3")
            tableMapping.ColumnMappings.Add("Rebajas", "Rebajas")
            tableMapping.ColumnMappings.Add("Temporada", "Temporada")
            tableMapping.ColumnMappings.Add("Temporada_Activa", "Temporada_Activa")
            tableMapping.ColumnMappings.Add("ConSuplementos", "ConSuplementos")
            tableMapping.ColumnMappings.Add("Balanza_Fichero", "Balanza_Fichero")
            tableMapping.ColumnMappings.Add("Num_Transaccion_Balanza", "Num_Transaccion_Balanza")
            tableMapping.ColumnMappings.Add("GUID_Item", "GUID_Item")
            tableMapping.ColumnMappings.Add("GUID_Descuento", "GUID_Descuento")
            tableMapping.ColumnMappings.Add("Motivo_Invitacion", "Motivo_Invitacion")
            tableMapping.ColumnMappings.Add("Tipo_Opcion_Idioma", "Tipo_Opcion_Idioma")
            tableMapping.ColumnMappings.Add("Vending", "Vending")
            tableMapping.ColumnMappings.Add("Jalsavelnda", "Jalsavelnda")
            tableMapping.ColumnMappings.Add("Peso_Aproximado", "Peso_Aproximado")
            tableMapping.ColumnMappings.Add("Weblink", "Weblink")
            tableMapping.ColumnMappings.Add("Codigo_Iva", "Codigo_Iva")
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
            Me._commandCollection(0).CommandText = "SELECT CodSerie, CodNumero, Serie, Tipo, Numero, Terminal, Fecha, Linea, PLU, De"& _ 
                "scripcion, Unidades, Precio, Suplemento, Dto1_Pct, Dto2_Pct, Dto1_Importe, Dto2_"& _ 
                "Importe, Total_Linea, Total_Con_Rec_Dto, IVA, Base, Importe_IVA, IVA_Incluido, D"& _ 
                "epartamento, Departamento_Principal, Empleado, Turno, Hora, Invitacion, Personal"& _ 
                ", Linea_Pax_Auto, Regalo, Hora_Feliz, Precio_Manual, Dos_Por_Uno, Entrada, Impri"& _ 
                "mir_Linea, Listar_Informes, Listada_Slip, Precio_Teorico_Venta, PMC, UPC, Tipo_D"& _ 
                "e_Auxiliar, PLU_Aux_Combinado, Descripcion_Base, Descripcion_Auxiliar, Departame"& _ 
                "nto_Aux_Combinado, Departamento_Principal_Aux_Combinado, Precio_Base_Combinado, "& _ 
                "Precio_Aux_Combinado, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Con_Rec_Dto, P"& _ 
                "MC_Base_Combinado, UPC_Base_Combinado, PMC_Aux_Combinado, UPC_Aux_Combinado, Num"& _ 
                "_Proporcion, Uds_Proporcion, PLU_Descontar_Proporcion, Tipo_Desglose, Mitad_Base"& _ 
                "_Comun, Tipo_Venta1, Tipo_Venta2, Tipo_Venta3, Tipo_Agrupacion_General, Nivel_Im"& _ 
                "presion, Puntos_PLU, Puntos_Por_x_Importe, Puntos_Regalar_x_Puntos, Total_Puntos"& _ 
                "_Linea, Puntos_Regalo, Puntos_Regalo_Suplemento, Total_Puntos_Regalo, Num_Albara"& _ 
                "n, Terminal_Albaran, Fecha_Albaran, Tipo_Vip, Servicio_Domicilio, Oferta, Total_"& _ 
                "Con_Rec_Dto_Stock, Total_Base_Comb_Con_Rec_Dto_Stock, Total_Aux_Comb_Con_Rec_Dt"& _ 
                "o_Stock, Descrip_Oferta_Tda, Articulo_De_Peso, Tara, Tara_Predefinida, Relaciones"& _ 
                "Publicas, Consumicion, Total_Sin_Dto_Linea, Numero_Consumicion, Producto_Servicio"& _ 
                ", Tipo_Bono, Numero_Bono, Tipo_Recarga, Recarga_HistTerm, Recarga_HistNum, Total"& _ 
                "_Real_Linea, Total_Base_Comb_Real_Linea, Total_Aux_Comb_Real_Linea, TyC, TyCD1,"& _ 
                " TyCD2, TyCD3, Rebajas, Temporada, Temporada_Activa, ConSuplementos, Balanza_Fic"& _ 
                "hero, Num_Transaccion_Balanza, GUID_Item, GUID_Descuento, Motivo_Invitacion, Tipo"& _ 
                "_Opcion_Idioma, Vending, Jalsavelnda, Peso_Aproximado, Weblink, Codigo_Iva FROM "& _ 
                "dbo.SubLineasAlbaran"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDocumentos.SubLineasAlbaranDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsDocumentos.SubLineasAlbaranDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDocumentos.SubLineasAlbaranDataTable = New DsDocumentos.SubLineasAlbaranDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
