Namespace DsComandasTableAdapters
    
    Partial Public Class Comandas_CabeceraTableAdapter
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
            Me._commandCollection(0).CommandText = "SELECT        Tipo, Salon_Barra, Numero_Referencia, Terminal, Fecha, Turno, Hora_Ap"& _ 
                    "ertura, Empleado_Apertura, Empleado_Ultimo, Repartidor, Comensales, Codigo_Clien"& _ 
                    "te, Codigo_Cliente_SD, Codigo_Cliente_Jalterix, Nombre_Cliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SubClient"& _ 
                    "e, Nombre_SubCliente, Codigo_Zona, Codigo_Calle_Entrega, Direccion_Entrega, Nume"& _ 
                    "ro_Puerta_Entrega, Tel_Fijo_Cliente, Tel_Movil_Cliente, Mesa, Referencia_Tickets"& _ 
                    "_Aparcados, Numero_Ticket_Aparcado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Taburete, Comentario_Tic"& _ 
                    "ket_Aparcado, Total_Lineas, Recargo_Pct, Recargo_Base, Recargo_Total, Recargo_De"& _ 
                    "_Pct, Dto_Pct, Dto_Base, Dto_Total, Dto_De_Pct, Base1, Base2, Base3, Base4, Base"& _ 
                    "5, IVA1, IVA2, IVA3, IVA4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         IVA5, Importe_IVA1, Importe_IVA2, Importe_IVA3, I"& _ 
                    "mporte_IVA4, Importe_IVA5, Total_Comanda, Propina, Total_Con_Propina, IVA_Inclui"& _ 
                    "do, Importe_Entregado, Num_Comanda_Cocina, Puntos_Obtenidos, Puntos_Regalo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                    "               Total_Bultos, Tipo_Slip, Numero_Slip, Terminal_Slip, Numero_Saltos_Slip, "& _ 
                    "Comprobante_Emitido, Personal, Regalo, Tipo_Vip, Nota_Cabecera1, Nota_Cabecera2, "& _ 
                    "Nota_Cabecera3, Labware, Codigo_Cliente_Pago, Inet_Ticket, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Inet_Cla"& _ 
                    "ve, Inet_Minutos, GUID_Cabecera, GUID_Descuento, GUID_Recargo, GUID_Localizador, "& _ 
                    "Num_Impresiones, ImporteACobrarEnPuntos_SDO, SuTurno, Jalsavelnda, Weblink, Inet"& _ 
                    "_Usuario, QueHacerConDescuento, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tipo_Precio_Comanda, NumeroReferenc"& _ 
                    "iaAnulaciones, Tipo_Comanda_Weblink, IdWeblink, IdMarketplace, Market, HoraPrepa"& _ 
                    "racion, HoraEjecucion, CP_Cliente, Poblacion_Cliente, CIF_Cliente, Estado, TipoD"& _ 
                    "ocumento_Cliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Email_Cliente, CodigoInformativo, Provincia_Cliente, Pais"& _ 
                    "_Cliente, PaisResidencia_Cliente, MarketName, Codigo_IVA1, Codigo_IVA2, Codigo_I"& _ 
                    "VA3, Codigo_IVA4, Codigo_IVA5, ComandaFacturada_Weblink, LoyaltyClientId, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _ 
                    "                 LoyaltyDiscountsIds, Nombre_Fiscal_Largo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Comandas_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsComandas.Comandas_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsComandas.Comandas_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsComandas.Comandas_CabeceraDataTable = New DsComandas.Comandas_CabeceraDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsComandas.Comandas_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsComandas) As Integer
            Return Me.Adapter.Update(dataSet, "Comandas_Cabecera")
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
        Public Overloads Overridable Function Delete(ByVal Original_Tipo As Integer, ByVal Original_Salon_Barra As Decimal, ByVal Original_Numero_Referencia As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Turno As Decimal, ByVal Original_Hora_Apertura As Date, ByVal Original_Empleado_Apertura As Decimal, ByVal Original_Empleado_Ultimo As Decimal, ByVal Original_Repartidor As Decimal, ByVal Original_Comensales As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Codigo_Cliente_SD As Decimal, ByVal Original_Codigo_Cliente_Jalterix As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_SubCliente As Decimal, ByVal Original_Nombre_SubCliente As String, ByVal Original_Codigo_Zona As Decimal, ByVal Original_Codigo_Calle_Entrega As Decimal, ByVal Original_Direccion_Entrega As String, ByVal Original_Numero_Puerta_Entrega As String, ByVal Original_Tel_Fijo_Cliente As String, ByVal Original_Tel_Movil_Cliente As String, ByVal Original_Mesa As Decimal, ByVal Original_Referencia_Tickets_Aparcados As Decimal, ByVal Original_Numero_Ticket_Aparcado As Decimal, ByVal Original_Taburete As Decimal, ByVal Original_Comentario_Ticket_Aparcado As String, ByVal Original_Total_Lineas As Decimal, ByVal Original_Recargo_Pct As Decimal, ByVal Original_Recargo_Base As Decimal, ByVal Original_Recargo_Total As Decimal, ByVal Original_Recargo_De_Pct As Boolean, ByVal Original_Dto_Pct As Decimal, ByVal Original_Dto_Base As Decimal, ByVal Original_Dto_Total As Decimal, ByVal Original_Dto_De_Pct As Boolean, ByVal Original_Base1 As Decimal, ByVal Original_Base2 As Decimal, ByVal Original_Base3 As Decimal, ByVal Original_Base4 As Decimal, ByVal Original_Base5 As Decimal, ByVal Original_IVA1 As Decimal, ByVal Original_IVA2 As Decimal, ByVal Original_IVA3 As Decimal, ByVal Original_IVA4 As Decimal, ByVal Original_IVA5 As Decimal, ByVal Original_Importe_IVA1 As Decimal, ByVal Original_Importe_IVA2 As Decimal, ByVal Original_Importe_IVA3 As Decimal, ByVal Original_Importe_IVA4 As Decimal, ByVal Original_Importe_IVA5 As Decimal, ByVal Original_Total_Comanda As Decimal, ByVal Original_Propina As Decimal, ByVal Original_Total_Con_Propina As Decimal, ByVal Original_IVA_Incluido As Boolean, ByVal Original_Importe_Entregado As Decimal, ByVal Original_Num_Comanda_Cocina As Decimal, ByVal Original_Puntos_Obtenidos As Decimal, ByVal Original_Puntos_Regalo As Decimal, ByVal Original_Total_Bultos As Decimal, ByVal Original_Tipo_Slip As Decimal, ByVal Original_Numero_Slip As Decimal, ByVal Original_Terminal_Slip As Decimal, ByVal Original_Numero_Saltos_Slip As Decimal, ByVal Original_Comprobante_Emitido As Boolean, ByVal Original_Personal As Boolean, ByVal Original_Regalo As Boolean, ByVal Original_Tipo_Vip As Decimal, ByVal Original_Nota_Cabecera1 As String, ByVal Original_Nota_Cabecera2 As String, ByVal Original_Nota_Cabecera3 As String, ByVal Original_Labware As Boolean, ByVal Original_Codigo_Cliente_Pago As Decimal, ByVal Original_Inet_Ticket As Decimal, ByVal Original_Inet_Clave As String, ByVal Original_Inet_Minutos As Decimal, ByVal Original_GUID_Cabecera() As Byte, ByVal Original_GUID_Descuento() As Byte, ByVal Original_GUID_Recargo() As Byte, ByVal Original_GUID_Localizador As String, ByVal Original_Num_Impresiones As Integer, ByVal Original_ImporteACobrarEnPuntos_SDO As Decimal, ByVal Original_SuTurno As Decimal, ByVal Original_Jalsavelnda As Boolean, ByVal Original_Weblink As Integer, ByVal Original_Inet_Usuario As String, ByVal Original_QueHacerConDescuento As Decimal, ByVal Original_Tipo_Precio_Comanda As Decimal, ByVal Original_NumeroReferenciaAnulaciones As Decimal, ByVal Original_Tipo_Comanda_Weblink As Integer, ByVal Original_IdWeblink As Integer, ByVal Original_IdMarketplace As String, ByVal Original_Market As Integer, ByVal Original_HoraPreparacion As Date, ByVal Original_HoraEjecucion As Date, ByVal Original_CP_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_CIF_Cliente As String, ByVal Original_Estado As Integer, ByVal Original_TipoDocumento_Cliente As Decimal, ByVal Original_Email_Cliente As String, ByVal Original_CodigoInformativo As String, ByVal Original_Provincia_Cliente As String, ByVal Original_Pais_Cliente As String, ByVal Original_PaisResidencia_Cliente As Integer, ByVal Original_MarketName As String, ByVal Original_Codigo_IVA1 As Decimal, ByVal Original_Codigo_IVA2 As Decimal, ByVal Original_Codigo_IVA3 As Decimal, ByVal Original_Codigo_IVA4 As Decimal, ByVal Original_Codigo_IVA5 As Decimal, ByVal Original_ComandaFacturada_Weblink As Boolean, ByVal Original_LoyaltyClientId As String, ByVal Original_LoyaltyDiscountsIds As String, ByVal Original_Nombre_Fiscal_Largo As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Tipo,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Numero_Referencia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Turno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Hora_Apertura,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Empleado_Apertura,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Empleado_Ultimo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Repartidor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Comensales,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Codigo_Cliente_SD,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Codigo_Cliente_Jalterix,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Nombre_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_SubCliente,Decimal)
            If (Original_Nombre_SubCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_SubCliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Nombre_SubCliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Codigo_Zona,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Codigo_Calle_Entrega,Decimal)
            If (Original_Direccion_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Entrega")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Direccion_Entrega,String)
            End If
            If (Original_Numero_Puerta_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Puerta_Entrega")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Numero_Puerta_Entrega,String)
            End If
            If (Original_Tel_Fijo_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Fijo_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Tel_Fijo_Cliente,String)
            End If
            If (Original_Tel_Movil_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Movil_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Tel_Movil_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Mesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Referencia_Tickets_Aparcados,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Taburete,Decimal)
            If (Original_Comentario_Ticket_Aparcado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Ticket_Aparcado")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Comentario_Ticket_Aparcado,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Total_Lineas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Recargo_Pct,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Recargo_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Recargo_Total,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Recargo_De_Pct,Boolean)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Dto_Pct,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Dto_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Dto_Total,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Dto_De_Pct,Boolean)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Base1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Base2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Base3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Base4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Base5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_IVA1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_IVA2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_IVA3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_IVA4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_IVA5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Importe_IVA1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Importe_IVA2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Importe_IVA3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Importe_IVA4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Importe_IVA5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Total_Comanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Propina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Total_Con_Propina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_IVA_Incluido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Importe_Entregado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Num_Comanda_Cocina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Puntos_Obtenidos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Puntos_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Total_Bultos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Tipo_Slip,Decimal)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Numero_Slip,Decimal)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_Terminal_Slip,Decimal)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_Numero_Saltos_Slip,Decimal)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Regalo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Tipo_Vip,Decimal)
            If (Original_Nota_Cabecera1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera1")
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Nota_Cabecera1,String)
            End If
            If (Original_Nota_Cabecera2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera2")
            Else
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Nota_Cabecera2,String)
            End If
            If (Original_Nota_Cabecera3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Cabecera3")
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Nota_Cabecera3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_Labware,Boolean)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Codigo_Cliente_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_Inet_Ticket,Decimal)
            If (Original_Inet_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inet_Clave")
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_Inet_Clave,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Inet_Minutos,Decimal)
            If (Original_GUID_Cabecera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Cabecera")
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_GUID_Cabecera,Byte())
            End If
            If (Original_GUID_Descuento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Descuento")
            Else
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_GUID_Descuento,Byte())
            End If
            If (Original_GUID_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Recargo")
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_GUID_Recargo,Byte())
            End If
            If (Original_GUID_Localizador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Localizador")
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_GUID_Localizador,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_Num_Impresiones,Integer)
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_ImporteACobrarEnPuntos_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_SuTurno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_Jalsavelnda,Boolean)
            Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_Weblink,Integer)
            If (Original_Inet_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inet_Usuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_Inet_Usuario,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_QueHacerConDescuento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_Tipo_Precio_Comanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_NumeroReferenciaAnulaciones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_Tipo_Comanda_Weblink,Integer)
            Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_IdWeblink,Integer)
            If (Original_IdMarketplace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdMarketplace")
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_IdMarketplace,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_Market,Integer)
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_HoraPreparacion,Date)
            Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_HoraEjecucion,Date)
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_CP_Cliente,String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_Poblacion_Cliente,String)
            End If
            If (Original_CIF_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CIF_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_CIF_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_Estado,Integer)
            Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_TipoDocumento_Cliente,Decimal)
            If (Original_Email_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_Email_Cliente,String)
            End If
            If (Original_CodigoInformativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoInformativo")
            Else
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_CodigoInformativo,String)
            End If
            If (Original_Provincia_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_Provincia_Cliente,String)
            End If
            If (Original_Pais_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Pais_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_Pais_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_PaisResidencia_Cliente,Integer)
            If (Original_MarketName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MarketName")
            Else
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_MarketName,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_Codigo_IVA1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_Codigo_IVA2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_Codigo_IVA3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_Codigo_IVA4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_Codigo_IVA5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_ComandaFacturada_Weblink,Boolean)
            If (Original_LoyaltyClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LoyaltyClientId")
            Else
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_LoyaltyClientId,String)
            End If
            If (Original_LoyaltyDiscountsIds Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LoyaltyDiscountsIds")
            Else
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_LoyaltyDiscountsIds,String)
            End If
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_Nombre_Fiscal_Largo,String)
            End If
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
