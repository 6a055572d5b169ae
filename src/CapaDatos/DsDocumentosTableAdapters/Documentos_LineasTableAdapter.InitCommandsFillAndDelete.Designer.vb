Namespace DsDocumentosTableAdapters
    
    Partial Public Class Documentos_LineasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Serie, Numero, Linea, Tipo, Terminal, Fecha, PLU, Descripcion, Unida" & _
                "des, Precio, Suplemento, Total_Sin_Dto_Linea, Dto1_Pct, Dto2_Pct, Dto1_Importe, " & _
                "Dto2_Importe, Total_Linea, Total_Con_Rec_Dto, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Total_Con" & _
                "_Rec_Dto_Stock, Total_Real_Linea, IVA, Base, Importe_IVA, IVA_Incluido, Departamen" & _
                "to, Departamento_Principal, Empleado, Turno, Hora, Invitacion, Personal, Linea_Pa" & _
                "x_Auto, Regalo, Hora_Feliz, Precio_Manual, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Dos_Por_Uno" & _
                ", Entrada, Imprimir_Linea, Listar_Informes, Listada_Slip, Precio_Teorico_Venta, P" & _
                "MC, UPC, Tipo_De_Auxiliar, PLU_Aux_Combinado, Descripcion_Base, Descripcion_Auxil" & _
                "iar, Departamento_Aux_Combinado, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Departamento_P" & _
                "rincipal_Aux_Combinado, Precio_Base_Combinado, Precio_Aux_Combinado, Total_Base_" & _
                "Comb_Con_Rec_Dto, Total_Base_Comb_Con_Rec_Dto_Stock, Total_Base_Comb_Real_Linea," & _
                " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Total_Aux_Comb_Con_Rec_Dto, Total_Aux_Comb_Con_Rec_Dto_Stock, Total_Aux_" & _
                "Comb_Real_Linea, PMC_Base_Combinado, UPC_Base_Combinado, PMC_Aux_Combinado, UPC_" & _
                "Aux_Combinado, Num_Proporcion, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & _
                " Uds_Proporcion, PLU_Descontar_Proporcion, Tipo_Desglose, Mitad_Base_Comun, Tipo" & _
                "_Venta1, Tipo_Venta2, Tipo_Venta3, Tipo_Agrupacion_General, Nivel_Impresion, Punt" & _
                "os_PLU, Puntos_Por_x_Importe, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Puntos_Regal" & _
                "ar_x_Puntos, Total_Puntos_Linea, Puntos_Regalo, Puntos_Regalo_Suplemento, Total_P" & _
                "untos_Regalo, Num_Albaran, Terminal_Albaran, Serie_Albaran, Fecha_Albaran, Tipo_V" & _
                "ip, Servicio_Domicilio, Oferta, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Descrip_Ofert" & _
                "a_Tda, Articulo_De_Peso, Tara, Tara_Predefinida, RelacionesPublicas, Consumicion," & _
                " Numero_Consumicion, Producto_Servicio, Tipo_Bono, Numero_Bono, Tipo_Recarga, Rec" & _
                "arga_HistTerm, Recarga_HistNum, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         TyC, TyCD1, T" & _
                "yCD2, TyCD3, Rebajas, Temporada, Temporada_Activa, ConSuplementos, Balanza_Fichero" & _
                ", Num_Transaccion_Balanza, GUID_Item, GUID_Descuento, Motivo_Invitacion, Tipo_Opc" & _
                "ion_Idioma, Vending, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Jalsavelnda, " & _
                "Peso_Aproximado, Weblink, EmpleadoQueEfectuaLaInvitacion, Codigo_Iva, LoyaltyId, " & _
                "ExencionIVA, RegimenIvaForzado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Documentos_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDocumentos.Documentos_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsDocumentos.Documentos_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDocumentos.Documentos_LineasDataTable = New DsDocumentos.Documentos_LineasDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsDocumentos.Documentos_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsDocumentos) As Integer
            Return Me.Adapter.Update(dataSet, "Documentos_Lineas")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Suplemento As Decimal, ByVal Original_Total_Sin_Dto_Linea As Decimal, ByVal Original_Dto1_Pct As Decimal, ByVal Original_Dto2_Pct As Decimal, ByVal Original_Dto1_Importe As Decimal, ByVal Original_Dto2_Importe As Decimal, ByVal Original_Total_Linea As Decimal, ByVal Original_Total_Con_Rec_Dto As Decimal, ByVal Original_Total_Con_Rec_Dto_Stock As Decimal, ByVal Original_Total_Real_Linea As Decimal, ByVal Original_IVA As Decimal, ByVal Original_Base As Decimal, ByVal Original_Importe_IVA As Decimal, ByVal Original_IVA_Incluido As Boolean, ByVal Original_Departamento As Decimal, ByVal Original_Departamento_Principal As Decimal, ByVal Original_Empleado As Decimal, ByVal Original_Turno As Decimal, ByVal Original_Hora As Date, ByVal Original_Invitacion As Boolean, ByVal Original_Personal As Boolean, ByVal Original_Linea_Pax_Auto As Boolean, ByVal Original_Regalo As Boolean, ByVal Original_Hora_Feliz As Boolean, ByVal Original_Precio_Manual As Boolean, ByVal Original_Dos_Por_Uno As Boolean, ByVal Original_Entrada As Boolean, ByVal Original_Imprimir_Linea As Boolean, ByVal Original_Listar_Informes As Boolean, ByVal Original_Listada_Slip As Boolean, ByVal Original_Precio_Teorico_Venta As Decimal, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_Tipo_De_Auxiliar As Decimal, ByVal Original_PLU_Aux_Combinado As Decimal, ByVal Original_Descripcion_Base As String, ByVal Original_Descripcion_Auxiliar As String, ByVal Original_Departamento_Aux_Combinado As Decimal, ByVal Original_Departamento_Principal_Aux_Combinado As Decimal, ByVal Original_Precio_Base_Combinado As Decimal, ByVal Original_Precio_Aux_Combinado As Decimal, ByVal Original_Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Original_Total_Base_Comb_Con_Rec_Dto_Stock As Decimal, ByVal Original_Total_Base_Comb_Real_Linea As Decimal, ByVal Original_Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal Original_Total_Aux_Comb_Con_Rec_Dto_Stock As Decimal, ByVal Original_Total_Aux_Comb_Real_Linea As Decimal, ByVal Original_PMC_Base_Combinado As Decimal, ByVal Original_UPC_Base_Combinado As Decimal, ByVal Original_PMC_Aux_Combinado As Decimal, ByVal Original_UPC_Aux_Combinado As Decimal, ByVal Original_Num_Proporcion As Decimal, ByVal Original_Uds_Proporcion As Decimal, ByVal Original_PLU_Descontar_Proporcion As Decimal, ByVal Original_Tipo_Desglose As Decimal, ByVal Original_Mitad_Base_Comun As Decimal, ByVal Original_Tipo_Venta1 As Decimal, ByVal Original_Tipo_Venta2 As Decimal, ByVal Original_Tipo_Venta3 As Decimal, ByVal Original_Tipo_Agrupacion_General As Decimal, ByVal Original_Nivel_Impresion As Decimal, ByVal Original_Puntos_PLU As Decimal, ByVal Original_Puntos_Por_x_Importe As Decimal, ByVal Original_Puntos_Regalar_x_Puntos As Decimal, ByVal Original_Total_Puntos_Linea As Decimal, ByVal Original_Puntos_Regalo As Decimal, ByVal Original_Puntos_Regalo_Suplemento As Decimal, ByVal Original_Total_Puntos_Regalo As Decimal, ByVal Original_Num_Albaran As Decimal, ByVal Original_Terminal_Albaran As Decimal, ByVal Original_Serie_Albaran As String, ByVal Original_Fecha_Albaran As Date, ByVal Original_Tipo_Vip As Decimal, ByVal Original_Servicio_Domicilio As Boolean, ByVal Original_Oferta As Boolean, ByVal Original_Descrip_Oferta_Tda As String, ByVal Original_Articulo_De_Peso As Boolean, ByVal Original_Tara As Decimal, ByVal Original_Tara_Predefinida As Boolean, ByVal Original_RelacionesPublicas As Decimal, ByVal Original_Consumicion As Boolean, ByVal Original_Numero_Consumicion As Decimal, ByVal Original_Producto_Servicio As Decimal, ByVal Original_Tipo_Bono As Decimal, ByVal Original_Numero_Bono As Decimal, ByVal Original_Tipo_Recarga As Decimal, ByVal Original_Recarga_HistTerm As Decimal, ByVal Original_Recarga_HistNum As Decimal, ByVal Original_TyC As Boolean, ByVal Original_TyCD1 As Decimal, ByVal Original_TyCD2 As Decimal, ByVal Original_TyCD3 As Decimal, ByVal Original_Rebajas As Boolean, ByVal Original_Temporada As String, ByVal Original_Temporada_Activa As String, ByVal Original_ConSuplementos As Boolean, ByVal Original_Balanza_Fichero As Boolean, ByVal Original_Num_Transaccion_Balanza As String, ByVal Original_GUID_Item() As Byte, ByVal Original_GUID_Descuento() As Byte, ByVal Original_Motivo_Invitacion As String, ByVal Original_Tipo_Opcion_Idioma As Decimal, ByVal Original_Vending As Boolean, ByVal Original_Jalsavelnda As Boolean, ByVal Original_Peso_Aproximado As Boolean, ByVal Original_Weblink As Boolean, ByVal Original_EmpleadoQueEfectuaLaInvitacion As Decimal, ByVal Original_Codigo_Iva As Decimal, ByVal Original_LoyaltyId As String, ByVal Original_ExencionIVA As Integer, ByVal Original_RegimenIvaForzado As Integer) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Suplemento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Total_Sin_Dto_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Dto1_Pct,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Dto2_Pct,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Dto1_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Dto2_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Total_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Total_Con_Rec_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Total_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Total_Real_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Importe_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_IVA_Incluido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Departamento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Departamento_Principal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Turno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Hora,Date)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Invitacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Linea_Pax_Auto,Boolean)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Regalo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Hora_Feliz,Boolean)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Precio_Manual,Boolean)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Dos_Por_Uno,Boolean)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Entrada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Imprimir_Linea,Boolean)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Listar_Informes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Listada_Slip,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Precio_Teorico_Venta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_PMC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_UPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Tipo_De_Auxiliar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_PLU_Aux_Combinado,Decimal)
            If (Original_Descripcion_Base Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Base")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Descripcion_Base,String)
            End If
            If (Original_Descripcion_Auxiliar Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Auxiliar")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Descripcion_Auxiliar,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Departamento_Aux_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Departamento_Principal_Aux_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Precio_Base_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Precio_Aux_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Total_Base_Comb_Con_Rec_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Total_Base_Comb_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Total_Base_Comb_Real_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Total_Aux_Comb_Con_Rec_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Total_Aux_Comb_Con_Rec_Dto_Stock,Decimal)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Total_Aux_Comb_Real_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_PMC_Base_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_UPC_Base_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_PMC_Aux_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_UPC_Aux_Combinado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Num_Proporcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Uds_Proporcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_PLU_Descontar_Proporcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_Tipo_Desglose,Decimal)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Mitad_Base_Comun,Decimal)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Tipo_Venta1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Tipo_Venta2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Tipo_Venta3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Tipo_Agrupacion_General,Decimal)
            Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Nivel_Impresion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Puntos_PLU,Decimal)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_Puntos_Por_x_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Puntos_Regalar_x_Puntos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_Total_Puntos_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_Puntos_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Puntos_Regalo_Suplemento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_Total_Puntos_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_Num_Albaran,Decimal)
            Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_Terminal_Albaran,Decimal)
            If (Original_Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Albaran")
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_Serie_Albaran,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_Fecha_Albaran,Date)
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_Tipo_Vip,Decimal)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_Servicio_Domicilio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_Oferta,Boolean)
            If (Original_Descrip_Oferta_Tda Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descrip_Oferta_Tda")
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_Descrip_Oferta_Tda,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_Articulo_De_Peso,Boolean)
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_Tara,Decimal)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_Tara_Predefinida,Boolean)
            Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_RelacionesPublicas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_Consumicion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_Numero_Consumicion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_Producto_Servicio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_Tipo_Bono,Decimal)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_Numero_Bono,Decimal)
            Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_Tipo_Recarga,Decimal)
            Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_Recarga_HistTerm,Decimal)
            Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_Recarga_HistNum,Decimal)
            Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_TyC,Boolean)
            Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_TyCD1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_TyCD2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_TyCD3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_Rebajas,Boolean)
            If (Original_Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada")
            Else
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_Temporada,String)
            End If
            If (Original_Temporada_Activa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada_Activa")
            Else
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_Temporada_Activa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_ConSuplementos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_Balanza_Fichero,Boolean)
            If (Original_Num_Transaccion_Balanza Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Transaccion_Balanza")
            Else
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_Num_Transaccion_Balanza,String)
            End If
            If (Original_GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Item")
            Else
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_GUID_Item,Byte())
            End If
            If (Original_GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Descuento")
            Else
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_GUID_Descuento,Byte())
            End If
            If (Original_Motivo_Invitacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo_Invitacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_Motivo_Invitacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_Tipo_Opcion_Idioma,Decimal)
            Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_Vending,Boolean)
            Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_Jalsavelnda,Boolean)
            Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_Peso_Aproximado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_Weblink,Boolean)
            Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_EmpleadoQueEfectuaLaInvitacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_Codigo_Iva,Decimal)
            If (Original_LoyaltyId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LoyaltyId")
            Else
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_LoyaltyId,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_ExencionIVA,Integer)
            Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_RegimenIvaForzado,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
