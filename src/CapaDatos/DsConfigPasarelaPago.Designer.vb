Partial Public Class DsConfigPasarelaPago
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Config_VisaPaylinkDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_VisaPaylinkRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnServidor = MyBase.Columns("Servidor")
            Me.columnPuerto = MyBase.Columns("Puerto")
            Me.columnTiempoEspera = MyBase.Columns("TiempoEspera")
            Me.columnNumSerie = MyBase.Columns("NumSerie")
            Me.columnTCOD = MyBase.Columns("TCOD")
            Me.columnCabeceraTicketLin1 = MyBase.Columns("CabeceraTicketLin1")
            Me.columnCabeceraTicketExp1 = MyBase.Columns("CabeceraTicketExp1")
            Me.columnCabeceraTicketCen1 = MyBase.Columns("CabeceraTicketCen1")
            Me.columnCabeceraTicketLin2 = MyBase.Columns("CabeceraTicketLin2")
            Me.columnCabeceraTicketExp2 = MyBase.Columns("CabeceraTicketExp2")
            Me.columnCabeceraTicketCen2 = MyBase.Columns("CabeceraTicketCen2")
            Me.columnCabeceraTicketLin3 = MyBase.Columns("CabeceraTicketLin3")
            Me.columnCabeceraTicketExp3 = MyBase.Columns("CabeceraTicketExp3")
            Me.columnCabeceraTicketCen3 = MyBase.Columns("CabeceraTicketCen3")
            Me.columnCabeceraTicketLin4 = MyBase.Columns("CabeceraTicketLin4")
            Me.columnCabeceraTicketExp4 = MyBase.Columns("CabeceraTicketExp4")
            Me.columnCabeceraTicketCen4 = MyBase.Columns("CabeceraTicketCen4")
            Me.columnCabeceraTicketLin5 = MyBase.Columns("CabeceraTicketLin5")
            Me.columnCabeceraTicketExp5 = MyBase.Columns("CabeceraTicketExp5")
            Me.columnCabeceraTicketCen5 = MyBase.Columns("CabeceraTicketCen5")
            Me.columnActivoPAYTEF = MyBase.Columns("ActivoPAYTEF")
            Me.columnActivoePOMo = MyBase.Columns("ActivoePOMo")
            Me.columnePOMo_Usuario = MyBase.Columns("ePOMo_Usuario")
            Me.columnePOMo_Token = MyBase.Columns("ePOMo_Token")
            Me.columnNoImprimirTicket = MyBase.Columns("NoImprimirTicket")
            Me.columnActivoORX = MyBase.Columns("ActivoORX")
            Me.columnPuertoORX = MyBase.Columns("PuertoORX")
            Me.columnActivoCyteviaPay = MyBase.Columns("ActivoCyteviaPay")
            Me.columnPagoDirecto = MyBase.Columns("PagoDirecto")
            Me.columnActivoTpvpc = MyBase.Columns("ActivoTpvpc")
            Me.columnTipoTpvpc = MyBase.Columns("TipoTpvpc")
            Me.columnTpvpc_Comercio = MyBase.Columns("Tpvpc_Comercio")
            Me.columnTpvpc_Terminal = MyBase.Columns("Tpvpc_Terminal")
            Me.columnTpvpc_Clave = MyBase.Columns("Tpvpc_Clave")
            Me.columnActivarLog = MyBase.Columns("ActivarLog")
            Me.columnCyteviaPayIP = MyBase.Columns("CyteviaPayIP")
            Me.columnCyteviaPayPort = MyBase.Columns("CyteviaPayPort")
            Me.columnCyteviaPayCertificado = MyBase.Columns("CyteviaPayCertificado")
            Me.columnActivoPAYTEF_Web = MyBase.Columns("ActivoPAYTEF_Web")
            Me.columnUsuarioPAYTEF_Web = MyBase.Columns("UsuarioPAYTEF_Web")
            Me.columnPasswordPAYTEF_Web = MyBase.Columns("PasswordPAYTEF_Web")
            Me.columnTCOD_PAYTEF_Web = MyBase.Columns("TCOD_PAYTEF_Web")
            Me.columnActivoREDSYS_Web = MyBase.Columns("ActivoREDSYS_Web")
            Me.columnComercioREDSYS_Web = MyBase.Columns("ComercioREDSYS_Web")
            Me.columnTerminalREDSYS_Web = MyBase.Columns("TerminalREDSYS_Web")
            Me.columnClaveREDSYS_Web = MyBase.Columns("ClaveREDSYS_Web")
            Me.columnComercio_GooglePay = MyBase.Columns("Comercio_GooglePay")
            Me.columnComercio_ApplePay = MyBase.Columns("Comercio_ApplePay")
            Me.columnActivoEcopaynetWeb = MyBase.Columns("ActivoEcopaynetWeb")
            Me.columnUsuarioEcopaynetWeb = MyBase.Columns("UsuarioEcopaynetWeb")
            Me.columnPasswordEcopaynetWeb = MyBase.Columns("PasswordEcopaynetWeb")
            Me.columnPaytefReciboEstablecimiento = MyBase.Columns("PaytefReciboEstablecimiento")
            Me.columnPaytefReciboCliente = MyBase.Columns("PaytefReciboCliente")
            Me.columnPasarelaTPVReciboEstablecimiento = MyBase.Columns("PasarelaTPVReciboEstablecimiento")
            Me.columnPasarelaTPVReciboCliente = MyBase.Columns("PasarelaTPVReciboCliente")
            Me.columnActivoMultiSafePayWeb = MyBase.Columns("ActivoMultiSafePayWeb")
            Me.columnApiKeyMultiSafePayWeb = MyBase.Columns("ApiKeyMultiSafePayWeb")
            Me.columnPaytefHTTP_NO_TarjetaEnDevolucion = MyBase.Columns("PaytefHTTP_NO_TarjetaEnDevolucion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnServidor = New Global.System.Data.DataColumn("Servidor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServidor)
            Me.columnPuerto = New Global.System.Data.DataColumn("Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto)
            Me.columnTiempoEspera = New Global.System.Data.DataColumn("TiempoEspera", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempoEspera)
            Me.columnNumSerie = New Global.System.Data.DataColumn("NumSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSerie)
            Me.columnTCOD = New Global.System.Data.DataColumn("TCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCOD)
            Me.columnCabeceraTicketLin1 = New Global.System.Data.DataColumn("CabeceraTicketLin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketLin1)
            Me.columnCabeceraTicketExp1 = New Global.System.Data.DataColumn("CabeceraTicketExp1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketExp1)
            Me.columnCabeceraTicketCen1 = New Global.System.Data.DataColumn("CabeceraTicketCen1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketCen1)
            Me.columnCabeceraTicketLin2 = New Global.System.Data.DataColumn("CabeceraTicketLin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketLin2)
            Me.columnCabeceraTicketExp2 = New Global.System.Data.DataColumn("CabeceraTicketExp2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketExp2)
            Me.columnCabeceraTicketCen2 = New Global.System.Data.DataColumn("CabeceraTicketCen2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketCen2)
            Me.columnCabeceraTicketLin3 = New Global.System.Data.DataColumn("CabeceraTicketLin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketLin3)
            Me.columnCabeceraTicketExp3 = New Global.System.Data.DataColumn("CabeceraTicketExp3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketExp3)
            Me.columnCabeceraTicketCen3 = New Global.System.Data.DataColumn("CabeceraTicketCen3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketCen3)
            Me.columnCabeceraTicketLin4 = New Global.System.Data.DataColumn("CabeceraTicketLin4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketLin4)
            Me.columnCabeceraTicketExp4 = New Global.System.Data.DataColumn("CabeceraTicketExp4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketExp4)
            Me.columnCabeceraTicketCen4 = New Global.System.Data.DataColumn("CabeceraTicketCen4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketCen4)
            Me.columnCabeceraTicketLin5 = New Global.System.Data.DataColumn("CabeceraTicketLin5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketLin5)
            Me.columnCabeceraTicketExp5 = New Global.System.Data.DataColumn("CabeceraTicketExp5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketExp5)
            Me.columnCabeceraTicketCen5 = New Global.System.Data.DataColumn("CabeceraTicketCen5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketCen5)
            Me.columnActivoPAYTEF = New Global.System.Data.DataColumn("ActivoPAYTEF", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivoPAYTEF)
            Me.columnActivoePOMo = New Global.System.Data.DataColumn("ActivoePOMo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivoePOMo)
            Me.columnePOMo_Usuario = New Global.System.Data.DataColumn("ePOMo_Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnePOMo_Usuario)
            Me.columnePOMo_Token = New Global.System.Data.DataColumn("ePOMo_Token", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnePOMo_Token)
            Me.columnNoImprimirTicket = New Global.System.Data.DataColumn("NoImprimirTicket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoImprimirTicket)
            Me.columnActivoORX = New Global.System.Data.DataColumn("ActivoORX", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivoORX)
            Me.columnPuertoORX = New Global.System.Data.DataColumn("PuertoORX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoORX)
            Me.columnActivoCyteviaPay = New Global.System.Data.DataColumn("ActivoCyteviaPay", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivoCyteviaPay)
            Me.columnPagoDirecto = New Global.System.Data.DataColumn("PagoDirecto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagoDirecto)
            Me.columnActivoTpvpc = New Global.System.Data.DataColumn("ActivoTpvpc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivoTpvpc)
            Me.columnTipoTpvpc = New Global.System.Data.DataColumn("TipoTpvpc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoTpvpc)
            Me.columnTpvpc_Comercio = New Global.System.Data.DataColumn("Tpvpc_Comercio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpvpc_Comercio)
            Me.columnTpvpc_Terminal = New Global.System.Data.DataColumn("Tpvpc_Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpvpc_Terminal)
            Me.columnTpvpc_Clave = New Global.System.Data.DataColumn("Tpvpc_Clave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpvpc_Clave)
            Me.columnActivarLog = New Global.System.Data.DataColumn("ActivarLog", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarLog)
            Me.columnCyteviaPayIP = New Global.System.Data.DataColumn("CyteviaPayIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCyteviaPayIP)
            Me.columnCyteviaPayPort = New Global.System.Data.DataColumn("CyteviaPayPort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCyteviaPayPort)
            Me.columnCyteviaPayCertificado = New Global.System.Data.DataColumn("CyteviaPayCertificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCyteviaPayCertificado)
            Me.columnActivoPAYTEF_Web = New Global.System.Data.DataColumn("ActivoPAYTEF_Web", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivoPAYTEF_Web)
            Me.columnUsuarioPAYTEF_Web = New Global.System.Data.DataColumn("UsuarioPAYTEF_Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioPAYTEF_Web)
            Me.columnPasswordPAYTEF_Web = New Global.System.Data.DataColumn("PasswordPAYTEF_Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordPAYTEF_Web)
            Me.columnTCOD_PAYTEF_Web = New Global.System.Data.DataColumn("TCOD_PAYTEF_Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCOD_PAYTEF_Web)
            Me.columnActivoREDSYS_Web = New Global.System.Data.DataColumn("ActivoREDSYS_Web", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivoREDSYS_Web)
            Me.columnComercioREDSYS_Web = New Global.System.Data.DataColumn("ComercioREDSYS_Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComercioREDSYS_Web)
            Me.columnTerminalREDSYS_Web = New Global.System.Data.DataColumn("TerminalREDSYS_Web", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalREDSYS_Web)
            Me.columnClaveREDSYS_Web = New Global.System.Data.DataColumn("ClaveREDSYS_Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClaveREDSYS_Web)
            Me.columnComercio_GooglePay = New Global.System.Data.DataColumn("Comercio_GooglePay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComercio_GooglePay)
            Me.columnComercio_ApplePay = New Global.System.Data.DataColumn("Comercio_ApplePay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComercio_ApplePay)
            Me.columnActivoEcopaynetWeb = New Global.System.Data.DataColumn("ActivoEcopaynetWeb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivoEcopaynetWeb)
            Me.columnUsuarioEcopaynetWeb = New Global.System.Data.DataColumn("UsuarioEcopaynetWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioEcopaynetWeb)
            Me.columnPasswordEcopaynetWeb = New Global.System.Data.DataColumn("PasswordEcopaynetWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordEcopaynetWeb)
            Me.columnPaytefReciboEstablecimiento = New Global.System.Data.DataColumn("PaytefReciboEstablecimiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaytefReciboEstablecimiento)
            Me.columnPaytefReciboCliente = New Global.System.Data.DataColumn("PaytefReciboCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaytefReciboCliente)
            Me.columnPasarelaTPVReciboEstablecimiento = New Global.System.Data.DataColumn("PasarelaTPVReciboEstablecimiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasarelaTPVReciboEstablecimiento)
            Me.columnPasarelaTPVReciboCliente = New Global.System.Data.DataColumn("PasarelaTPVReciboCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasarelaTPVReciboCliente)
            Me.columnActivoMultiSafePayWeb = New Global.System.Data.DataColumn("ActivoMultiSafePayWeb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivoMultiSafePayWeb)
            Me.columnApiKeyMultiSafePayWeb = New Global.System.Data.DataColumn("ApiKeyMultiSafePayWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApiKeyMultiSafePayWeb)
            Me.columnPaytefHTTP_NO_TarjetaEnDevolucion = New Global.System.Data.DataColumn("PaytefHTTP_NO_TarjetaEnDevolucion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaytefHTTP_NO_TarjetaEnDevolucion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnTerminal.Unique = true
            Me.columnServidor.AllowDBNull = false
            Me.columnServidor.MaxLength = 50
            Me.columnPuerto.AllowDBNull = false
            Me.columnTiempoEspera.AllowDBNull = false
            Me.columnNumSerie.AllowDBNull = false
            Me.columnNumSerie.MaxLength = 10
            Me.columnTCOD.AllowDBNull = false
            Me.columnTCOD.MaxLength = 10
            Me.columnCabeceraTicketLin1.AllowDBNull = false
            Me.columnCabeceraTicketLin1.MaxLength = 40
            Me.columnCabeceraTicketExp1.AllowDBNull = false
            Me.columnCabeceraTicketCen1.AllowDBNull = false
            Me.columnCabeceraTicketLin2.AllowDBNull = false
            Me.columnCabeceraTicketLin2.MaxLength = 40
            Me.columnCabeceraTicketExp2.AllowDBNull = false
            Me.columnCabeceraTicketCen2.AllowDBNull = false
            Me.columnCabeceraTicketLin3.AllowDBNull = false
            Me.columnCabeceraTicketLin3.MaxLength = 40
            Me.columnCabeceraTicketExp3.AllowDBNull = false
            Me.columnCabeceraTicketCen3.AllowDBNull = false
            Me.columnCabeceraTicketLin4.AllowDBNull = false
            Me.columnCabeceraTicketLin4.MaxLength = 40
            Me.columnCabeceraTicketExp4.AllowDBNull = false
            Me.columnCabeceraTicketCen4.AllowDBNull = false
            Me.columnCabeceraTicketLin5.AllowDBNull = false
            Me.columnCabeceraTicketLin5.MaxLength = 40
            Me.columnCabeceraTicketExp5.AllowDBNull = false
            Me.columnCabeceraTicketCen5.AllowDBNull = false
            Me.columnActivoPAYTEF.AllowDBNull = false
            Me.columnActivoePOMo.AllowDBNull = false
            Me.columnePOMo_Usuario.AllowDBNull = false
            Me.columnePOMo_Usuario.MaxLength = 10
            Me.columnePOMo_Token.AllowDBNull = false
            Me.columnePOMo_Token.MaxLength = 40
            Me.columnNoImprimirTicket.AllowDBNull = false
            Me.columnActivoORX.AllowDBNull = false
            Me.columnPuertoORX.AllowDBNull = false
            Me.columnActivoCyteviaPay.AllowDBNull = false
            Me.columnPagoDirecto.AllowDBNull = false
            Me.columnActivoTpvpc.AllowDBNull = false
            Me.columnTipoTpvpc.AllowDBNull = false
            Me.columnTpvpc_Comercio.AllowDBNull = false
            Me.columnTpvpc_Comercio.MaxLength = 16
            Me.columnTpvpc_Terminal.AllowDBNull = false
            Me.columnTpvpc_Clave.AllowDBNull = false
            Me.columnTpvpc_Clave.MaxLength = 32
            Me.columnActivarLog.AllowDBNull = false
            Me.columnCyteviaPayIP.AllowDBNull = false
            Me.columnCyteviaPayIP.MaxLength = 50
            Me.columnCyteviaPayPort.AllowDBNull = false
            Me.columnCyteviaPayCertificado.AllowDBNull = false
            Me.columnCyteviaPayCertificado.MaxLength = 120
            Me.columnActivoPAYTEF_Web.AllowDBNull = false
            Me.columnUsuarioPAYTEF_Web.AllowDBNull = false
            Me.columnUsuarioPAYTEF_Web.MaxLength = 30
            Me.columnPasswordPAYTEF_Web.AllowDBNull = false
            Me.columnPasswordPAYTEF_Web.MaxLength = 30
            Me.columnTCOD_PAYTEF_Web.AllowDBNull = false
            Me.columnTCOD_PAYTEF_Web.MaxLength = 10
            Me.columnActivoREDSYS_Web.AllowDBNull = false
            Me.columnComercioREDSYS_Web.AllowDBNull = false
            Me.columnComercioREDSYS_Web.MaxLength = 16
            Me.columnTerminalREDSYS_Web.AllowDBNull = false
            Me.columnClaveREDSYS_Web.AllowDBNull = false
            Me.columnClaveREDSYS_Web.MaxLength = 32
            Me.columnComercio_GooglePay.AllowDBNull = false
            Me.columnComercio_GooglePay.MaxLength = 200
            Me.columnComercio_ApplePay.AllowDBNull = false
            Me.columnComercio_ApplePay.MaxLength = 200
            Me.columnActivoEcopaynetWeb.AllowDBNull = false
            Me.columnUsuarioEcopaynetWeb.AllowDBNull = false
            Me.columnUsuarioEcopaynetWeb.MaxLength = 30
            Me.columnPasswordEcopaynetWeb.AllowDBNull = false
            Me.columnPasswordEcopaynetWeb.MaxLength = 30
            Me.columnPaytefReciboEstablecimiento.AllowDBNull = false
            Me.columnPaytefReciboCliente.AllowDBNull = false
            Me.columnPasarelaTPVReciboEstablecimiento.AllowDBNull = false
            Me.columnPasarelaTPVReciboCliente.AllowDBNull = false
            Me.columnActivoMultiSafePayWeb.AllowDBNull = false
            Me.columnApiKeyMultiSafePayWeb.AllowDBNull = false
            Me.columnApiKeyMultiSafePayWeb.MaxLength = 50
            Me.columnPaytefHTTP_NO_TarjetaEnDevolucion.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewConfig_VisaPaylinkRow() As Config_VisaPaylinkRow
            Return CType(Me.NewRow,Config_VisaPaylinkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_VisaPaylinkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_VisaPaylinkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Config_VisaPaylinkRowChangedEvent) Is Nothing) Then
                RaiseEvent Config_VisaPaylinkRowChanged(Me, New Config_VisaPaylinkRowChangeEvent(CType(e.Row,Config_VisaPaylinkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Config_VisaPaylinkRowChangingEvent) Is Nothing) Then
                RaiseEvent Config_VisaPaylinkRowChanging(Me, New Config_VisaPaylinkRowChangeEvent(CType(e.Row,Config_VisaPaylinkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Config_VisaPaylinkRowDeletedEvent) Is Nothing) Then
                RaiseEvent Config_VisaPaylinkRowDeleted(Me, New Config_VisaPaylinkRowChangeEvent(CType(e.Row,Config_VisaPaylinkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Config_VisaPaylinkRowDeletingEvent) Is Nothing) Then
                RaiseEvent Config_VisaPaylinkRowDeleting(Me, New Config_VisaPaylinkRowChangeEvent(CType(e.Row,Config_VisaPaylinkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveConfig_VisaPaylinkRow(ByVal row As Config_VisaPaylinkRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsConfigPasarelaPago = New DsConfigPasarelaPago()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Config_VisaPaylinkDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
