Namespace DsConfigPasarelaPagoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_VisaPaylinkTableAdapter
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
            tableMapping.DataSetTable = "Config_VisaPaylink"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Servidor", "Servidor")
            tableMapping.ColumnMappings.Add("Puerto", "Puerto")
            tableMapping.ColumnMappings.Add("TiempoEspera", "TiempoEspera")
            tableMapping.ColumnMappings.Add("NumSerie", "NumSerie")
            tableMapping.ColumnMappings.Add("TCOD", "TCOD")
            tableMapping.ColumnMappings.Add("CabeceraTicketLin1", "CabeceraTicketLin1")
            tableMapping.ColumnMappings.Add("CabeceraTicketExp1", "CabeceraTicketExp1")
            tableMapping.ColumnMappings.Add("CabeceraTicketCen1", "CabeceraTicketCen1")
            tableMapping.ColumnMappings.Add("CabeceraTicketLin2", "CabeceraTicketLin2")
            tableMapping.ColumnMappings.Add("CabeceraTicketExp2", "CabeceraTicketExp2")
            tableMapping.ColumnMappings.Add("CabeceraTicketCen2", "CabeceraTicketCen2")
            tableMapping.ColumnMappings.Add("CabeceraTicketLin3", "CabeceraTicketLin3")
            tableMapping.ColumnMappings.Add("CabeceraTicketExp3", "CabeceraTicketExp3")
            tableMapping.ColumnMappings.Add("CabeceraTicketCen3", "CabeceraTicketCen3")
            tableMapping.ColumnMappings.Add("CabeceraTicketLin4", "CabeceraTicketLin4")
            tableMapping.ColumnMappings.Add("CabeceraTicketExp4", "CabeceraTicketExp4")
            tableMapping.ColumnMappings.Add("CabeceraTicketCen4", "CabeceraTicketCen4")
            tableMapping.ColumnMappings.Add("CabeceraTicketLin5", "CabeceraTicketLin5")
            tableMapping.ColumnMappings.Add("CabeceraTicketExp5", "CabeceraTicketExp5")
            tableMapping.ColumnMappings.Add("CabeceraTicketCen5", "CabeceraTicketCen5")
            tableMapping.ColumnMappings.Add("ActivoPAYTEF", "ActivoPAYTEF")
            tableMapping.ColumnMappings.Add("ActivoePOMo", "ActivoePOMo")
            tableMapping.ColumnMappings.Add("ePOMo_Usuario", "ePOMo_Usuario")
            tableMapping.ColumnMappings.Add("ePOMo_Token", "ePOMo_Token")
            tableMapping.ColumnMappings.Add("NoImprimirTicket", "NoImprimirTicket")
            tableMapping.ColumnMappings.Add("ActivoORX", "ActivoORX")
            tableMapping.ColumnMappings.Add("PuertoORX", "PuertoORX")
            tableMapping.ColumnMappings.Add("ActivoCyteviaPay", "ActivoCyteviaPay")
            tableMapping.ColumnMappings.Add("PagoDirecto", "PagoDirecto")
            tableMapping.ColumnMappings.Add("ActivoTpvpc", "ActivoTpvpc")
            tableMapping.ColumnMappings.Add("TipoTpvpc", "TipoTpvpc")
            tableMapping.ColumnMappings.Add("Tpvpc_Comercio", "Tpvpc_Comercio")
            tableMapping.ColumnMappings.Add("Tpvpc_Terminal", "Tpvpc_Terminal")
            tableMapping.ColumnMappings.Add("Tpvpc_Clave", "Tpvpc_Clave")
            tableMapping.ColumnMappings.Add("ActivarLog", "ActivarLog")
            tableMapping.ColumnMappings.Add("CyteviaPayIP", "CyteviaPayIP")
            tableMapping.ColumnMappings.Add("CyteviaPayPort", "CyteviaPayPort")
            tableMapping.ColumnMappings.Add("CyteviaPayCertificado", "CyteviaPayCertificado")
            tableMapping.ColumnMappings.Add("ActivoPAYTEF_Web", "ActivoPAYTEF_Web")
            tableMapping.ColumnMappings.Add("UsuarioPAYTEF_Web", "UsuarioPAYTEF_Web")
            tableMapping.ColumnMappings.Add("PasswordPAYTEF_Web", "PasswordPAYTEF_Web")
            tableMapping.ColumnMappings.Add("TCOD_PAYTEF_Web", "TCOD_PAYTEF_Web")
            tableMapping.ColumnMappings.Add("ActivoREDSYS_Web", "ActivoREDSYS_Web")
            tableMapping.ColumnMappings.Add("ComercioREDSYS_Web", "ComercioREDSYS_Web")
            tableMapping.ColumnMappings.Add("TerminalREDSYS_Web", "TerminalREDSYS_Web")
            tableMapping.ColumnMappings.Add("ClaveREDSYS_Web", "ClaveREDSYS_Web")
            tableMapping.ColumnMappings.Add("Comercio_GooglePay", "Comercio_GooglePay")
            tableMapping.ColumnMappings.Add("Comercio_ApplePay", "Comercio_ApplePay")
            tableMapping.ColumnMappings.Add("ActivoEcopaynetWeb", "ActivoEcopaynetWeb")
            tableMapping.ColumnMappings.Add("UsuarioEcopaynetWeb", "UsuarioEcopaynetWeb")
            tableMapping.ColumnMappings.Add("PasswordEcopaynetWeb", "PasswordEcopaynetWeb")
            tableMapping.ColumnMappings.Add("PaytefReciboEstablecimiento", "PaytefReciboEstablecimiento")
            tableMapping.ColumnMappings.Add("PaytefReciboCliente", "PaytefReciboCliente")
            tableMapping.ColumnMappings.Add("PasarelaTPVReciboEstablecimiento", "PasarelaTPVReciboEstablecimiento")
            tableMapping.ColumnMappings.Add("PasarelaTPVReciboCliente", "PasarelaTPVReciboCliente")
            tableMapping.ColumnMappings.Add("ActivoMultiSafePayWeb", "ActivoMultiSafePayWeb")
            tableMapping.ColumnMappings.Add("ApiKeyMultiSafePayWeb", "ApiKeyMultiSafePayWeb")
            tableMapping.ColumnMappings.Add("PaytefHTTP_NO_TarjetaEnDevolucion", "PaytefHTTP_NO_TarjetaEnDevolucion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_VisaPaylink] WHERE (([Terminal] = @Original_Terminal) AND (["& _ 
                "Servidor] = @Original_Servidor) AND ([Puerto] = @Original_Puerto) AND ([TiempoEs"& _ 
                "pera] = @Original_TiempoEspera) AND ([NumSerie] = @Original_NumSerie) AND ([TCOD"& _ 
                "] = @Original_TCOD) AND ([CabeceraTicketLin1] = @Original_CabeceraTicketLin1) AN"& _ 
                "D ([CabeceraTicketExp1] = @Original_CabeceraTicketExp1) AND ([CabeceraTicketCen1"& _ 
                "] = @Original_CabeceraTicketCen1) AND ([CabeceraTicketLin2] = @Original_CabeceraT"& _ 
                "icketLin2) AND ([CabeceraTicketExp2] = @Original_CabeceraTicketExp2) AND ([Cabece"& _ 
                "raTicketCen2] = @Original_CabeceraTicketCen2) AND ([CabeceraTicketLin3] = @Origin"& _ 
                "al_CabeceraTicketLin3) AND ([CabeceraTicketExp3] = @Original_CabeceraTicketExp3) "& _ 
                "AND ([CabeceraTicketCen3] = @Original_CabeceraTicketCen3) AND ([CabeceraTicketLin"& _ 
                "4] = @Original_CabeceraTicketLin4) AND ([CabeceraTicketExp4] = @Original_Cabecera"& _ 
                "TicketExp4) AND ([CabeceraTicketCen4] = @Original_CabeceraTicketCen4) AND ([Cabec"& _ 
                "eraTicketLin5] = @Original_CabeceraTicketLin5) AND ([CabeceraTicketExp5] = @Origi"& _ 
                "nal_CabeceraTicketExp5) AND ([CabeceraTicketCen5] = @Original_CabeceraTicketCen5)"& _ 
                " AND ([ActivoPAYTEF] = @Original_ActivoPAYTEF) AND ([ActivoePOMo] = @Original_Act"& _ 
                "ivoePOMo) AND ([ePOMo_Usuario] = @Original_ePOMo_Usuario) AND ([ePOMo_Token] = @O"& _ 
                "riginal_ePOMo_Token) AND ([NoImprimirTicket] = @Original_NoImprimirTicket) AND (["& _ 
                "ActivoORX] = @Original_ActivoORX) AND ([PuertoORX] = @Original_PuertoORX) AND (["& _ 
                "ActivoCyteviaPay] = @Original_ActivoCyteviaPay) AND ([PagoDirecto] = @Original_PagoDi"& _ 
                "recto) AND ([ActivoTpvpc] = @Original_ActivoTpvpc) AND ([TipoTpvpc] = @Original_T"& _ 
                "ipoTpvpc) AND ([Tpvpc_Comercio] = @Original_Tpvpc_Comercio) AND ([Tpvpc_Terminal]"& _ 
                " = @Original_Tpvpc_Terminal) AND ([Tpvpc_Clave] = @Original_Tpvpc_Clave) AND ([A"& _ 
                "ctivarLog] = @Original_ActivarLog) AND ([CyteviaPayIP] = @Original_CyteviaPayIP) AND "& _ 
                "([CyteviaPayPort] = @Original_CyteviaPayPort) AND ([CyteviaPayCertificado] = @Original"& _ 
                "_CyteviaPayCertificado) AND ([ActivoPAYTEF_Web] = @Original_ActivoPAYTEF_Web) AND ("& _ 
                "[UsuarioPAYTEF_Web] = @Original_UsuarioPAYTEF_Web) AND ([PasswordPAYTEF_Web] = @O"& _ 
                "riginal_PasswordPAYTEF_Web) AND ([TCOD_PAYTEF_Web] = @Original_TCOD_PAYTEF_Web) A"& _ 
                "ND ([ActivoREDSYS_Web] = @Original_ActivoREDSYS_Web) AND ([ComercioREDSYS_Web] = "& _ 
                "@Original_ComercioREDSYS_Web) AND ([TerminalREDSYS_Web] = @Original_TerminalREDS"& _ 
                "YS_Web) AND ([ClaveREDSYS_Web] = @Original_ClaveREDSYS_Web) AND ([Comercio_Googl"& _ 
                "ePay] = @Original_Comercio_GooglePay) AND ([Comercio_ApplePay] = @Original_Comerc"& _ 
                "io_ApplePay) AND ([ActivoEcopaynetWeb] = @Original_ActivoEcopaynetWeb) AND ([Usua"& _ 
                "rioEcopaynetWeb] = @Original_UsuarioEcopaynetWeb) AND ([PasswordEcopaynetWeb] = @"& _ 
                "Original_PasswordEcopaynetWeb) AND ([PaytefReciboEstablecimiento] = @Original_Pay"& _ 
                "tefReciboEstablecimiento) AND ([PaytefReciboCliente] = @Original_PaytefReciboClie"& _ 
                "nte) AND ([PasarelaTPVReciboEstablecimiento] = @Original_PasarelaTPVReciboEstable"& _ 
                "cimiento) AND ([PasarelaTPVReciboCliente] = @Original_PasarelaTPVReciboCliente) A"& _ 
                "ND ([ActivoMultiSafePayWeb] = @Original_ActivoMultiSafePayWeb) AND ([ApiKeyMulti"& _ 
                "SafePayWeb] = @Original_ApiKeyMultiSafePayWeb) AND ([PaytefHTTP_NO_TarjetaEnDevo"& _ 
                "lucion] = @Original_PaytefHTTP_NO_TarjetaEnDevolucion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Puerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TiempoEspera", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "TiempoEspera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumSerie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCOD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCOD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoPAYTEF", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoPAYTEF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoePOMo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoePOMo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ePOMo_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ePOMo_Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ePOMo_Token", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ePOMo_Token", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoImprimirTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoImprimirTicket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoORX", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoORX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoORX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PuertoORX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoCyteviaPay", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoCyteviaPay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PagoDirecto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PagoDirecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoTpvpc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoTpvpc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoTpvpc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoTpvpc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tpvpc_Comercio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tpvpc_Comercio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tpvpc_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Tpvpc_Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tpvpc_Clave", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tpvpc_Clave", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CyteviaPayIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CyteviaPayIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CyteviaPayPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CyteviaPayPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CyteviaPayCertificado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CyteviaPayCertificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoPAYTEF_Web", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoPAYTEF_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioPAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioPAYTEF_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordPAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordPAYTEF_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCOD_PAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCOD_PAYTEF_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoREDSYS_Web", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoREDSYS_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComercioREDSYS_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComercioREDSYS_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TerminalREDSYS_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TerminalREDSYS_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClaveREDSYS_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveREDSYS_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comercio_GooglePay", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio_GooglePay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comercio_ApplePay", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio_ApplePay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoEcopaynetWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoEcopaynetWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioEcopaynetWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioEcopaynetWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordEcopaynetWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordEcopaynetWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PaytefReciboEstablecimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PaytefReciboEstablecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PaytefReciboCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PaytefReciboCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasarelaTPVReciboEstablecimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PasarelaTPVReciboEstablecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasarelaTPVReciboCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PasarelaTPVReciboCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoMultiSafePayWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoMultiSafePayWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ApiKeyMultiSafePayWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApiKeyMultiSafePayWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PaytefHTTP_NO_TarjetaEnDevolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaytefHTTP_NO_TarjetaEnDevolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_VisaPaylink] ([Terminal], [Servidor], [Puerto], [TiempoEspera"& _ 
                "], [NumSerie], [TCOD], [CabeceraTicketLin1], [CabeceraTicketExp1], [CabeceraTicke"& _ 
                "tCen1], [CabeceraTicketLin2], [CabeceraTicketExp2], [CabeceraTicketCen2], [Cabece"& _ 
                "raTicketLin3], [CabeceraTicketExp3], [CabeceraTicketCen3], [CabeceraTicketLin4],"& _ 
                " [CabeceraTicketExp4], [CabeceraTicketCen4], [CabeceraTicketLin5], [CabeceraTicke"& _ 
                "tExp5], [CabeceraTicketCen5], [ActivoPAYTEF], [ActivoePOMo], [ePOMo_Usuario], [e"& _ 
                "POMo_Token], [NoImprimirTicket], [ActivoORX], [PuertoORX], [ActivoCyteviaPay], [Pag"& _ 
                "oDirecto], [ActivoTpvpc], [TipoTpvpc], [Tpvpc_Comercio], [Tpvpc_Terminal], [Tpvpc"& _ 
                "_Clave], [ActivarLog], [CyteviaPayIP], [CyteviaPayPort], [CyteviaPayCertificado], [Act"& _ 
                "ivoPAYTEF_Web], [UsuarioPAYTEF_Web], [PasswordPAYTEF_Web], [TCOD_PAYTEF_Web], [A"& _ 
                "ctivoREDSYS_Web], [ComercioREDSYS_Web], [TerminalREDSYS_Web], [ClaveREDSYS_Web],"& _ 
                " [Comercio_GooglePay], [Comercio_ApplePay], [ActivoEcopaynetWeb], [UsuarioEcopayn"& _ 
                "etWeb], [PasswordEcopaynetWeb], [PaytefReciboEstablecimiento], [PaytefReciboClien"& _ 
                "te], [PasarelaTPVReciboEstablecimiento], [PasarelaTPVReciboCliente], [ActivoMulti"& _ 
                "SafePayWeb], [ApiKeyMultiSafePayWeb], [PaytefHTTP_NO_TarjetaEnDevolucion]) VALUE"& _ 
                "S (@Terminal, @Servidor, @Puerto, @TiempoEspera, @NumSerie, @TCOD, @CabeceraTick"& _ 
                "etLin1, @CabeceraTicketExp1, @CabeceraTicketCen1, @CabeceraTicketLin2, @CabeceraT"& _ 
                "icketExp2, @CabeceraTicketCen2, @CabeceraTicketLin3, @CabeceraTicketExp3, @Cabece"& _ 
                "raTicketCen3, @CabeceraTicketLin4, @CabeceraTicketExp4, @CabeceraTicketCen4, @Cab"& _ 
                "eceraTicketLin5, @CabeceraTicketExp5, @CabeceraTicketCen5, @ActivoPAYTEF, @Activo"& _ 
                "ePOMo, @ePOMo_Usuario, @ePOMo_Token, @NoImprimirTicket, @ActivoORX, @PuertoORX, @"& _ 
                "ActivoCyteviaPay, @PagoDirecto, @ActivoTpvpc, @TipoTpvpc, @Tpvpc_Comercio, @Tpvpc_T"& _ 
                "erminal, @Tpvpc_Clave, @ActivarLog, @CyteviaPayIP, @CyteviaPayPort, @CyteviaPayCertific"& _ 
                "ado, @ActivoPAYTEF_Web, @UsuarioPAYTEF_Web, @PasswordPAYTEF_Web, @TCOD_PAYTEF_Web"& _ 
                ", @ActivoREDSYS_Web, @ComercioREDSYS_Web, @TerminalREDSYS_Web, @ClaveREDSYS_Web,"& _ 
                " @Comercio_GooglePay, @Comercio_ApplePay, @ActivoEcopaynetWeb, @UsuarioEcopaynet"& _ 
                "Web, @PasswordEcopaynetWeb, @PaytefReciboEstablecimiento, @PaytefReciboCliente, @"& _ 
                "PasarelaTPVReciboEstablecimiento, @PasarelaTPVReciboCliente, @ActivoMultiSafePayW"& _ 
                "eb, @ApiKeyMultiSafePayWeb, @PaytefHTTP_NO_TarjetaEnDevolucion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Servidor, Pu"& _ 
                "erto, TiempoEspera, NumSerie, TCOD, CabeceraTicketLin1, CabeceraTicketExp1, Cabec"& _ 
                "eraTicketCen1, CabeceraTicketLin2, CabeceraTicketExp2, CabeceraTicketCen2, Cabece"& _ 
                "raTicketLin3, CabeceraTicketExp3, CabeceraTicketCen3, CabeceraTicketLin4, Cabecer"& _ 
                "aTicketExp4, CabeceraTicketCen4, CabeceraTicketLin5, CabeceraTicketExp5, Cabecera"& _ 
                "TicketCen5, ActivoPAYTEF, ActivoePOMo, ePOMo_Usuario, ePOMo_Token, NoImprimirTick"& _ 
                "et, ActivoORX, PuertoORX, ActivoCyteviaPay, PagoDirecto, ActivoTpvpc, TipoTpvpc, Tp"& _ 
                "vpc_Comercio, Tpvpc_Terminal, Tpvpc_Clave, ActivarLog, CyteviaPayIP, CyteviaPayPort, "& _ 
                "CyteviaPayCertificado, ActivoPAYTEF_Web, UsuarioPAYTEF_Web, PasswordPAYTEF_Web, TCO"& _ 
                "D_PAYTEF_Web, ActivoREDSYS_Web, ComercioREDSYS_Web, TerminalREDSYS_Web, ClaveREDS"& _ 
                "YS_Web, Comercio_GooglePay, Comercio_ApplePay, ActivoEcopaynetWeb, UsuarioEcopayn"& _ 
                "etWeb, PasswordEcopaynetWeb, PaytefReciboEstablecimiento, PaytefReciboCliente, Pa"& _ 
                "sarelaTPVReciboEstablecimiento, PasarelaTPVReciboCliente, ActivoMultiSafePayWeb, "& _ 
                "ApiKeyMultiSafePayWeb, PaytefHTTP_NO_TarjetaEnDevolucion FROM Config_VisaPaylink "& _ 
                "WHERE (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Puerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TiempoEspera", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "TiempoEspera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumSerie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCOD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCOD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoPAYTEF", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoPAYTEF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoePOMo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoePOMo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ePOMo_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ePOMo_Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ePOMo_Token", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ePOMo_Token", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoImprimirTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoImprimirTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoORX", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoORX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoORX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PuertoORX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoCyteviaPay", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoCyteviaPay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PagoDirecto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PagoDirecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoTpvpc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoTpvpc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoTpvpc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoTpvpc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tpvpc_Comercio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tpvpc_Comercio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tpvpc_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Tpvpc_Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tpvpc_Clave", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tpvpc_Clave", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CyteviaPayIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CyteviaPayIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CyteviaPayPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CyteviaPayPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CyteviaPayCertificado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CyteviaPayCertificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoPAYTEF_Web", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoPAYTEF_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioPAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioPAYTEF_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordPAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordPAYTEF_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCOD_PAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCOD_PAYTEF_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoREDSYS_Web", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoREDSYS_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComercioREDSYS_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComercioREDSYS_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TerminalREDSYS_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TerminalREDSYS_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClaveREDSYS_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveREDSYS_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comercio_GooglePay", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio_GooglePay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comercio_ApplePay", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio_ApplePay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoEcopaynetWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoEcopaynetWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioEcopaynetWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioEcopaynetWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordEcopaynetWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordEcopaynetWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaytefReciboEstablecimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PaytefReciboEstablecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaytefReciboCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PaytefReciboCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasarelaTPVReciboEstablecimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PasarelaTPVReciboEstablecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasarelaTPVReciboCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PasarelaTPVReciboCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoMultiSafePayWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoMultiSafePayWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApiKeyMultiSafePayWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApiKeyMultiSafePayWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaytefHTTP_NO_TarjetaEnDevolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaytefHTTP_NO_TarjetaEnDevolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_VisaPaylink] SET [Terminal] = @Terminal, [Servidor] = @Servidor, "& _ 
                "[Puerto] = @Puerto, [TiempoEspera] = @TiempoEspera, [NumSerie] = @NumSerie, [TCOD] = @TCOD, "& _ 
                "[CabeceraTicketLin1] = @CabeceraTicketLin1, [CabeceraTicketExp1] = @CabeceraTicketExp1, "& _ 
                "[CabeceraTicketCen1] = @CabeceraTicketCen1, [CabeceraTicketLin2] = @CabeceraTicketLin2, "& _ 
                "[CabeceraTicketExp2] = @CabeceraTicketExp2, [CabeceraTicketCen2] = @CabeceraTicketCen2, "& _ 
                "[CabeceraTicketLin3] = @CabeceraTicketLin3, [CabeceraTicketExp3] = @CabeceraTicketExp3, "& _ 
                "[CabeceraTicketCen3] = @CabeceraTicketCen3, [CabeceraTicketLin4] = @CabeceraTicketLin4, "& _ 
                "[CabeceraTicketExp4] = @CabeceraTicketExp4, [CabeceraTicketCen4] = @CabeceraTicketCen4, "& _ 
                "[CabeceraTicketLin5] = @CabeceraTicketLin5, [CabeceraTicketExp5] = @CabeceraTicketExp5, "& _ 
                "[CabeceraTicketCen5] = @CabeceraTicketCen5, [ActivoPAYTEF] = @ActivoPAYTEF, [ActivoePOMo] = @ActivoePOMo, "& _ 
                "[ePOMo_Usuario] = @ePOMo_Usuario, [ePOMo_Token] = @ePOMo_Token, [NoImprimirTicket] = @NoImprimirTicket, "& _ 
                "[ActivoORX] = @ActivoORX, [PuertoORX] = @PuertoORX, [ActivoCyteviaPay] = @ActivoCyteviaPay, "& _ 
                "[PagoDirecto] = @PagoDirecto, [ActivoTpvpc] = @ActivoTpvpc, [TipoTpvpc] = @TipoTpvpc, "& _ 
                "[Tpvpc_Comercio] = @Tpvpc_Comercio, [Tpvpc_Terminal] = @Tpvpc_Terminal, [Tpvpc_Clave] = @Tpvpc_Clave, "& _ 
                "[ActivarLog] = @ActivarLog, [CyteviaPayIP] = @CyteviaPayIP, [CyteviaPayPort] = @CyteviaPayPort, "& _ 
                "[CyteviaPayCertificado] = @CyteviaPayCertificado, [ActivoPAYTEF_Web] = @ActivoPAYTEF_Web, "& _ 
                "[UsuarioPAYTEF_Web] = @UsuarioPAYTEF_Web, [PasswordPAYTEF_Web] = @PasswordPAYTEF_Web, "& _ 
                "[TCOD_PAYTEF_Web] = @TCOD_PAYTEF_Web, [ActivoREDSYS_Web] = @ActivoREDSYS_Web, "& _ 
                "[ComercioREDSYS_Web] = @ComercioREDSYS_Web, [TerminalREDSYS_Web] = @TerminalREDSYS_Web, "& _ 
                "[ClaveREDSYS_Web] = @ClaveREDSYS_Web, [Comercio_GooglePay] = @Comercio_GooglePay, "& _ 
                "[Comercio_ApplePay] = @Comercio_ApplePay, [ActivoEcopaynetWeb] = @ActivoEcopaynetWeb, "& _ 
                "[UsuarioEcopaynetWeb] = @UsuarioEcopaynetWeb, [PasswordEcopaynetWeb] = @PasswordEcopaynetWeb, "& _ 
                "[PaytefReciboEstablecimiento] = @PaytefReciboEstablecimiento, [PaytefReciboCliente] = @PaytefReciboCliente, "& _ 
                "[PasarelaTPVReciboEstablecimiento] = @PasarelaTPVReciboEstablecimiento, "& _ 
                "[PasarelaTPVReciboCliente] = @PasarelaTPVReciboCliente, [ActivoMultiSafePayWeb] = @ActivoMultiSafePayWeb, "& _ 
                "[ApiKeyMultiSafePayWeb] = @ApiKeyMultiSafePayWeb, "& _ 
                "[PaytefHTTP_NO_TarjetaEnDevolucion] = @PaytefHTTP_NO_TarjetaEnDevolucion WHERE "& _ 
                "(([Terminal] = @Original_Terminal) AND ([Servidor] = @Original_Servidor) AND "& _ 
                "([Puerto] = @Original_Puerto) AND ([TiempoEspera] = @Original_TiempoEspera) AND "& _ 
                "([NumSerie] = @Original_NumSerie) AND ([TCOD] = @Original_TCOD) AND "& _ 
                "([CabeceraTicketLin1] = @Original_CabeceraTicketLin1) AND ([CabeceraTicketExp1] = @Original_CabeceraTicketExp1) AND "& _ 
                "([CabeceraTicketCen1] = @Original_CabeceraTicketCen1) AND ([CabeceraTicketLin2] = @Original_CabeceraTicketLin2) AND "& _ 
                "([CabeceraTicketExp2] = @Original_CabeceraTicketExp2) AND ([CabeceraTicketCen2] = @Original_CabeceraTicketCen2) AND "& _ 
                "([CabeceraTicketLin3] = @Original_CabeceraTicketLin3) AND ([CabeceraTicketExp3] = @Original_CabeceraTicketExp3) AND "& _ 
                "([CabeceraTicketCen3] = @Original_CabeceraTicketCen3) AND ([CabeceraTicketLin4] = @Original_CabeceraTicketLin4) AND "& _ 
                "([CabeceraTicketExp4] = @Original_CabeceraTicketExp4) AND ([CabeceraTicketCen4] = @Original_CabeceraTicketCen4) AND "& _ 
                "([CabeceraTicketLin5] = @Original_CabeceraTicketLin5) AND ([CabeceraTicketExp5] = @Original_CabeceraTicketExp5) AND "& _ 
                "([CabeceraTicketCen5] = @Original_CabeceraTicketCen5) AND ([ActivoPAYTEF] = @Original_ActivoPAYTEF) AND "& _ 
                "([ActivoePOMo] = @Original_ActivoePOMo) AND ([ePOMo_Usuario] = @Original_ePOMo_Usuario) AND "& _ 
                "([ePOMo_Token] = @Original_ePOMo_Token) AND ([NoImprimirTicket] = @Original_NoImprimirTicket) AND "& _ 
                "([ActivoORX] = @Original_ActivoORX) AND ([PuertoORX] = @Original_PuertoORX) AND "& _ 
                "([ActivoCyteviaPay] = @Original_ActivoCyteviaPay) AND ([PagoDirecto] = @Original_PagoDirecto) AND "& _ 
                "([ActivoTpvpc] = @Original_ActivoTpvpc) AND ([TipoTpvpc] = @Original_TipoTpvpc) AND "& _ 
                "([Tpvpc_Comercio] = @Original_Tpvpc_Comercio) AND ([Tpvpc_Terminal] = @Original_Tpvpc_Terminal) AND "& _ 
                "([Tpvpc_Clave] = @Original_Tpvpc_Clave) AND ([ActivarLog] = @Original_ActivarLog) AND "& _ 
                "([CyteviaPayIP] = @Original_CyteviaPayIP) AND ([CyteviaPayPort] = @Original_CyteviaPayPort) AND "& _ 
                "([CyteviaPayCertificado] = @Original_CyteviaPayCertificado) AND ([ActivoPAYTEF_Web] = @Original_ActivoPAYTEF_Web) AND "& _ 
                "([UsuarioPAYTEF_Web] = @Original_UsuarioPAYTEF_Web) AND ([PasswordPAYTEF_Web] = @Original_PasswordPAYTEF_Web) AND "& _ 
                "([TCOD_PAYTEF_Web] = @Original_TCOD_PAYTEF_Web) AND ([ActivoREDSYS_Web] = @Original_ActivoREDSYS_Web) AND "& _ 
                "([ComercioREDSYS_Web] = @Original_ComercioREDSYS_Web) AND ([TerminalREDSYS_Web] = @Original_TerminalREDSYS_Web) AND "& _ 
                "([ClaveREDSYS_Web] = @Original_ClaveREDSYS_Web) AND ([Comercio_GooglePay] = @Original_Comercio_GooglePay) AND "& _ 
                "([Comercio_ApplePay] = @Original_Comercio_ApplePay) AND ([ActivoEcopaynetWeb] = @Original_ActivoEcopaynetWeb) AND "& _ 
                "([UsuarioEcopaynetWeb] = @Original_UsuarioEcopaynetWeb) AND ([PasswordEcopaynetWeb] = @Original_PasswordEcopaynetWeb) AND "& _ 
                "([PaytefReciboEstablecimiento] = @Original_PaytefReciboEstablecimiento) AND "& _ 
                "([PaytefReciboCliente] = @Original_PaytefReciboCliente) AND "& _ 
                "([PasarelaTPVReciboEstablecimiento] = @Original_PasarelaTPVReciboEstablecimiento) AND "& _ 
                "([PasarelaTPVReciboCliente] = @Original_PasarelaTPVReciboCliente) AND "& _ 
                "([ActivoMultiSafePayWeb] = @Original_ActivoMultiSafePayWeb) AND "& _ 
                "([ApiKeyMultiSafePayWeb] = @Original_ApiKeyMultiSafePayWeb) AND "& _ 
                "([PaytefHTTP_NO_TarjetaEnDevolucion] = @Original_PaytefHTTP_NO_TarjetaEnDevolucion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Servidor, "& _ 
                "Puerto, TiempoEspera, NumSerie, TCOD, CabeceraTicketLin1, CabeceraTicketExp1, "& _ 
                "CabeceraTicketCen1, CabeceraTicketLin2, CabeceraTicketExp2, CabeceraTicketCen2, "& _ 
                "CabeceraTicketLin3, CabeceraTicketExp3, CabeceraTicketCen3, CabeceraTicketLin4, "& _ 
                "CabeceraTicketExp4, CabeceraTicketCen4, CabeceraTicketLin5, CabeceraTicketExp5, "& _ 
                "CabeceraTicketCen5, ActivoPAYTEF, ActivoePOMo, ePOMo_Usuario, ePOMo_Token, NoImprimirTicket, "& _ 
                "ActivoORX, PuertoORX, ActivoCyteviaPay, PagoDirecto, ActivoTpvpc, TipoTpvpc, "& _ 
                "Tpvpc_Comercio, Tpvpc_Terminal, Tpvpc_Clave, ActivarLog, CyteviaPayIP, CyteviaPayPort, "& _ 
                "CyteviaPayCertificado, ActivoPAYTEF_Web, UsuarioPAYTEF_Web, PasswordPAYTEF_Web, "& _ 
                "TCOD_PAYTEF_Web, ActivoREDSYS_Web, ComercioREDSYS_Web, TerminalREDSYS_Web, "& _ 
                "ClaveREDSYS_Web, Comercio_GooglePay, Comercio_ApplePay, ActivoEcopaynetWeb, "& _ 
                "UsuarioEcopaynetWeb, PasswordEcopaynetWeb, PaytefReciboEstablecimiento, PaytefReciboCliente, "& _ 
                "PasarelaTPVReciboEstablecimiento, PasarelaTPVReciboCliente, ActivoMultiSafePayWeb, "& _ 
                "ApiKeyMultiSafePayWeb, PaytefHTTP_NO_TarjetaEnDevolucion FROM Config_VisaPaylink "& _ 
                "WHERE (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Puerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TiempoEspera", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "TiempoEspera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumSerie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCOD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCOD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketLin5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketExp5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CabeceraTicketCen5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoPAYTEF", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoPAYTEF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoePOMo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoePOMo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ePOMo_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ePOMo_Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ePOMo_Token", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ePOMo_Token", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoImprimirTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoImprimirTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoORX", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoORX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoORX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PuertoORX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoCyteviaPay", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoCyteviaPay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PagoDirecto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PagoDirecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoTpvpc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoTpvpc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoTpvpc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoTpvpc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tpvpc_Comercio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tpvpc_Comercio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tpvpc_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Tpvpc_Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tpvpc_Clave", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tpvpc_Clave", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CyteviaPayIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CyteviaPayIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CyteviaPayPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CyteviaPayPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CyteviaPayCertificado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CyteviaPayCertificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoPAYTEF_Web", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoPAYTEF_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioPAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioPAYTEF_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordPAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordPAYTEF_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TCOD_PAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCOD_PAYTEF_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoREDSYS_Web", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoREDSYS_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComercioREDSYS_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComercioREDSYS_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TerminalREDSYS_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TerminalREDSYS_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClaveREDSYS_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveREDSYS_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comercio_GooglePay", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio_GooglePay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comercio_ApplePay", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio_ApplePay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoEcopaynetWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoEcopaynetWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioEcopaynetWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioEcopaynetWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordEcopaynetWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordEcopaynetWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaytefReciboEstablecimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PaytefReciboEstablecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaytefReciboCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PaytefReciboCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasarelaTPVReciboEstablecimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PasarelaTPVReciboEstablecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasarelaTPVReciboCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PasarelaTPVReciboCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivoMultiSafePayWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoMultiSafePayWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApiKeyMultiSafePayWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApiKeyMultiSafePayWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaytefHTTP_NO_TarjetaEnDevolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaytefHTTP_NO_TarjetaEnDevolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Puerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TiempoEspera", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "TiempoEspera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumSerie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCOD", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCOD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketLin5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketLin5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketExp5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketExp5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CabeceraTicketCen5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CabeceraTicketCen5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoPAYTEF", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoPAYTEF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoePOMo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoePOMo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ePOMo_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ePOMo_Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ePOMo_Token", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ePOMo_Token", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoImprimirTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoImprimirTicket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoORX", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoORX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoORX", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PuertoORX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoCyteviaPay", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoCyteviaPay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PagoDirecto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PagoDirecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoTpvpc", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoTpvpc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoTpvpc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoTpvpc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tpvpc_Comercio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tpvpc_Comercio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tpvpc_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Tpvpc_Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tpvpc_Clave", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tpvpc_Clave", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CyteviaPayIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CyteviaPayIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CyteviaPayPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CyteviaPayPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CyteviaPayCertificado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CyteviaPayCertificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoPAYTEF_Web", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoPAYTEF_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioPAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioPAYTEF_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordPAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordPAYTEF_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TCOD_PAYTEF_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TCOD_PAYTEF_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoREDSYS_Web", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoREDSYS_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ComercioREDSYS_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComercioREDSYS_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TerminalREDSYS_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TerminalREDSYS_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClaveREDSYS_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveREDSYS_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comercio_GooglePay", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio_GooglePay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comercio_ApplePay", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comercio_ApplePay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoEcopaynetWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoEcopaynetWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioEcopaynetWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioEcopaynetWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordEcopaynetWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordEcopaynetWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PaytefReciboEstablecimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PaytefReciboEstablecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PaytefReciboCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PaytefReciboCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasarelaTPVReciboEstablecimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PasarelaTPVReciboEstablecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasarelaTPVReciboCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "PasarelaTPVReciboCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivoMultiSafePayWeb", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivoMultiSafePayWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ApiKeyMultiSafePayWeb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApiKeyMultiSafePayWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PaytefHTTP_NO_TarjetaEnDevolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaytefHTTP_NO_TarjetaEnDevolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Servidor, Puerto, TiempoEspera, NumSerie, TCOD, CabeceraTi"& _ 
                "cketLin1, CabeceraTicketExp1, CabeceraTicketCen1, CabeceraTicketLin2, CabeceraTic"& _ 
                "ketExp2, CabeceraTicketCen2, CabeceraTicketLin3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Cabe"& _ 
                "ceraTicketExp3, CabeceraTicketCen3, CabeceraTicketLin4, CabeceraTicketExp4, Cabec"& _ 
                "eraTicketCen4, CabeceraTicketLin5, CabeceraTicketExp5, CabeceraTicketCen5, Activo"& _ 
                "PAYTEF, ActivoePOMo, ePOMo_Usuario, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ePOMo_Token, NoImprimirT"& _ 
                "icket, ActivoORX, PuertoORX, ActivoCyteviaPay, PagoDirecto, ActivoTpvpc, TipoTpvpc,"& _ 
                " Tpvpc_Comercio, Tpvpc_Terminal, Tpvpc_Clave, ActivarLog, CyteviaPayIP, CyteviaPayPor"& _ 
                "t, CyteviaPayCertificado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ActivoPAYTEF_Web, UsuarioPAYTEF_Web, Pa"& _ 
                "sswordPAYTEF_Web, TCOD_PAYTEF_Web, ActivoREDSYS_Web, ComercioREDSYS_Web, Terminal"& _ 
                "REDSYS_Web, ClaveREDSYS_Web, Comercio_GooglePay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Comerci"& _ 
                "o_ApplePay, ActivoEcopaynetWeb, UsuarioEcopaynetWeb, PasswordEcopaynetWeb, Paytef"& _ 
                "ReciboEstablecimiento, PaytefReciboCliente, PasarelaTPVReciboEstablecimiento, Pas"& _ 
                "arelaTPVReciboCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ActivoMultiSafePayWeb, ApiKeyMultiSafeP"& _ 
                "ayWeb, PaytefHTTP_NO_TarjetaEnDevolucion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_Visa"& _ 
                "Paylink"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigPasarelaPago.Config_VisaPaylinkDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigPasarelaPago.Config_VisaPaylinkDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigPasarelaPago.Config_VisaPaylinkDataTable = New DsConfigPasarelaPago.Config_VisaPaylinkDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigPasarelaPago.Config_VisaPaylinkDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigPasarelaPago) As Integer
            Return Me.Adapter.Update(dataSet, "Config_VisaPaylink")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Servidor As String,  _
                    ByVal Original_Puerto As Decimal,  _
                    ByVal Original_TiempoEspera As Decimal,  _
                    ByVal Original_NumSerie As String,  _
                    ByVal Original_TCOD As String,  _
                    ByVal Original_CabeceraTicketLin1 As String,  _
                    ByVal Original_CabeceraTicketExp1 As Boolean,  _
                    ByVal Original_CabeceraTicketCen1 As Boolean,  _
                    ByVal Original_CabeceraTicketLin2 As String,  _
                    ByVal Original_CabeceraTicketExp2 As Boolean,  _
                    ByVal Original_CabeceraTicketCen2 As Boolean,  _
                    ByVal Original_CabeceraTicketLin3 As String,  _
                    ByVal Original_CabeceraTicketExp3 As Boolean,  _
                    ByVal Original_CabeceraTicketCen3 As Boolean,  _
                    ByVal Original_CabeceraTicketLin4 As String,  _
                    ByVal Original_CabeceraTicketExp4 As Boolean,  _
                    ByVal Original_CabeceraTicketCen4 As Boolean,  _
                    ByVal Original_CabeceraTicketLin5 As String,  _
                    ByVal Original_CabeceraTicketExp5 As Boolean,  _
                    ByVal Original_CabeceraTicketCen5 As Boolean,  _
                    ByVal Original_ActivoPAYTEF As Boolean,  _
                    ByVal Original_ActivoePOMo As Boolean,  _
                    ByVal Original_ePOMo_Usuario As String,  _
                    ByVal Original_ePOMo_Token As String,  _
                    ByVal Original_NoImprimirTicket As Boolean,  _
                    ByVal Original_ActivoORX As Boolean,  _
                    ByVal Original_PuertoORX As Decimal,  _
                    ByVal Original_ActivoCyteviaPay As Boolean,  _
                    ByVal Original_PagoDirecto As Boolean,  _
                    ByVal Original_ActivoTpvpc As Boolean,  _
                    ByVal Original_TipoTpvpc As Integer,  _
                    ByVal Original_Tpvpc_Comercio As String,  _
                    ByVal Original_Tpvpc_Terminal As Decimal,  _
                    ByVal Original_Tpvpc_Clave As String,  _
                    ByVal Original_ActivarLog As Boolean,  _
                    ByVal Original_CyteviaPayIP As String,  _
                    ByVal Original_CyteviaPayPort As Decimal,  _
                    ByVal Original_CyteviaPayCertificado As String,  _
                    ByVal Original_ActivoPAYTEF_Web As Boolean,  _
                    ByVal Original_UsuarioPAYTEF_Web As String,  _
                    ByVal Original_PasswordPAYTEF_Web As String,  _
                    ByVal Original_TCOD_PAYTEF_Web As String,  _
                    ByVal Original_ActivoREDSYS_Web As Boolean,  _
                    ByVal Original_ComercioREDSYS_Web As String,  _
                    ByVal Original_TerminalREDSYS_Web As Decimal,  _
                    ByVal Original_ClaveREDSYS_Web As String,  _
                    ByVal Original_Comercio_GooglePay As String,  _
                    ByVal Original_Comercio_ApplePay As String,  _
                    ByVal Original_ActivoEcopaynetWeb As Boolean,  _
                    ByVal Original_UsuarioEcopaynetWeb As String,  _
                    ByVal Original_PasswordEcopaynetWeb As String,  _
                    ByVal Original_PaytefReciboEstablecimiento As Decimal,  _
                    ByVal Original_PaytefReciboCliente As Decimal,  _
                    ByVal Original_PasarelaTPVReciboEstablecimiento As Decimal,  _
                    ByVal Original_PasarelaTPVReciboCliente As Decimal,  _
                    ByVal Original_ActivoMultiSafePayWeb As Boolean,  _
                    ByVal Original_ApiKeyMultiSafePayWeb As String,  _
                    ByVal Original_PaytefHTTP_NO_TarjetaEnDevolucion As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            If (Original_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Servidor")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Servidor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Puerto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_TiempoEspera,Decimal)
            If (Original_NumSerie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumSerie")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_NumSerie,String)
            End If
            If (Original_TCOD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TCOD")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_TCOD,String)
            End If
            If (Original_CabeceraTicketLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin1")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CabeceraTicketLin1,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CabeceraTicketExp1,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CabeceraTicketCen1,Boolean)
            If (Original_CabeceraTicketLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin2")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_CabeceraTicketLin2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CabeceraTicketExp2,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_CabeceraTicketCen2,Boolean)
            If (Original_CabeceraTicketLin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin3")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CabeceraTicketLin3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_CabeceraTicketExp3,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_CabeceraTicketCen3,Boolean)
            If (Original_CabeceraTicketLin4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin4")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_CabeceraTicketLin4,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_CabeceraTicketExp4,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_CabeceraTicketCen4,Boolean)
            If (Original_CabeceraTicketLin5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin5")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_CabeceraTicketLin5,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_CabeceraTicketExp5,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_CabeceraTicketCen5,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_ActivoPAYTEF,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_ActivoePOMo,Boolean)
            If (Original_ePOMo_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ePOMo_Usuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_ePOMo_Usuario,String)
            End If
            If (Original_ePOMo_Token Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ePOMo_Token")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_ePOMo_Token,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_NoImprimirTicket,Boolean)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_ActivoORX,Boolean)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_PuertoORX,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_ActivoCyteviaPay,Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_PagoDirecto,Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_ActivoTpvpc,Boolean)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_TipoTpvpc,Integer)
            If (Original_Tpvpc_Comercio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tpvpc_Comercio")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Tpvpc_Comercio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Tpvpc_Terminal,Decimal)
            If (Original_Tpvpc_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tpvpc_Clave")
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Tpvpc_Clave,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_ActivarLog,Boolean)
            If (Original_CyteviaPayIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CyteviaPayIP")
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_CyteviaPayIP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_CyteviaPayPort,Decimal)
            If (Original_CyteviaPayCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CyteviaPayCertificado")
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_CyteviaPayCertificado,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_ActivoPAYTEF_Web,Boolean)
            If (Original_UsuarioPAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioPAYTEF_Web")
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_UsuarioPAYTEF_Web,String)
            End If
            If (Original_PasswordPAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordPAYTEF_Web")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_PasswordPAYTEF_Web,String)
            End If
            If (Original_TCOD_PAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TCOD_PAYTEF_Web")
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_TCOD_PAYTEF_Web,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_ActivoREDSYS_Web,Boolean)
            If (Original_ComercioREDSYS_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ComercioREDSYS_Web")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_ComercioREDSYS_Web,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_TerminalREDSYS_Web,Decimal)
            If (Original_ClaveREDSYS_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClaveREDSYS_Web")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_ClaveREDSYS_Web,String)
            End If
            If (Original_Comercio_GooglePay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comercio_GooglePay")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Comercio_GooglePay,String)
            End If
            If (Original_Comercio_ApplePay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comercio_ApplePay")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Comercio_ApplePay,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_ActivoEcopaynetWeb,Boolean)
            If (Original_UsuarioEcopaynetWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioEcopaynetWeb")
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_UsuarioEcopaynetWeb,String)
            End If
            If (Original_PasswordEcopaynetWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordEcopaynetWeb")
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_PasswordEcopaynetWeb,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_PaytefReciboEstablecimiento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_PaytefReciboCliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_PasarelaTPVReciboEstablecimiento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_PasarelaTPVReciboCliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_ActivoMultiSafePayWeb,Boolean)
            If (Original_ApiKeyMultiSafePayWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ApiKeyMultiSafePayWeb")
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_ApiKeyMultiSafePayWeb,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_PaytefHTTP_NO_TarjetaEnDevolucion,Boolean)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Terminal As Decimal,  _
                    ByVal Servidor As String,  _
                    ByVal Puerto As Decimal,  _
                    ByVal TiempoEspera As Decimal,  _
                    ByVal NumSerie As String,  _
                    ByVal TCOD As String,  _
                    ByVal CabeceraTicketLin1 As String,  _
                    ByVal CabeceraTicketExp1 As Boolean,  _
                    ByVal CabeceraTicketCen1 As Boolean,  _
                    ByVal CabeceraTicketLin2 As String,  _
                    ByVal CabeceraTicketExp2 As Boolean,  _
                    ByVal CabeceraTicketCen2 As Boolean,  _
                    ByVal CabeceraTicketLin3 As String,  _
                    ByVal CabeceraTicketExp3 As Boolean,  _
                    ByVal CabeceraTicketCen3 As Boolean,  _
                    ByVal CabeceraTicketLin4 As String,  _
                    ByVal CabeceraTicketExp4 As Boolean,  _
                    ByVal CabeceraTicketCen4 As Boolean,  _
                    ByVal CabeceraTicketLin5 As String,  _
                    ByVal CabeceraTicketExp5 As Boolean,  _
                    ByVal CabeceraTicketCen5 As Boolean,  _
                    ByVal ActivoPAYTEF As Boolean,  _
                    ByVal ActivoePOMo As Boolean,  _
                    ByVal ePOMo_Usuario As String,  _
                    ByVal ePOMo_Token As String,  _
                    ByVal NoImprimirTicket As Boolean,  _
                    ByVal ActivoORX As Boolean,  _
                    ByVal PuertoORX As Decimal,  _
                    ByVal ActivoCyteviaPay As Boolean,  _
                    ByVal PagoDirecto As Boolean,  _
                    ByVal ActivoTpvpc As Boolean,  _
                    ByVal TipoTpvpc As Integer,  _
                    ByVal Tpvpc_Comercio As String,  _
                    ByVal Tpvpc_Terminal As Decimal,  _
                    ByVal Tpvpc_Clave As String,  _
                    ByVal ActivarLog As Boolean,  _
                    ByVal CyteviaPayIP As String,  _
                    ByVal CyteviaPayPort As Decimal,  _
                    ByVal CyteviaPayCertificado As String,  _
                    ByVal ActivoPAYTEF_Web As Boolean,  _
                    ByVal UsuarioPAYTEF_Web As String,  _
                    ByVal PasswordPAYTEF_Web As String,  _
                    ByVal TCOD_PAYTEF_Web As String,  _
                    ByVal ActivoREDSYS_Web As Boolean,  _
                    ByVal ComercioREDSYS_Web As String,  _
                    ByVal TerminalREDSYS_Web As Decimal,  _
                    ByVal ClaveREDSYS_Web As String,  _
                    ByVal Comercio_GooglePay As String,  _
                    ByVal Comercio_ApplePay As String,  _
                    ByVal ActivoEcopaynetWeb As Boolean,  _
                    ByVal UsuarioEcopaynetWeb As String,  _
                    ByVal PasswordEcopaynetWeb As String,  _
                    ByVal PaytefReciboEstablecimiento As Decimal,  _
                    ByVal PaytefReciboCliente As Decimal,  _
                    ByVal PasarelaTPVReciboEstablecimiento As Decimal,  _
                    ByVal PasarelaTPVReciboCliente As Decimal,  _
                    ByVal ActivoMultiSafePayWeb As Boolean,  _
                    ByVal ApiKeyMultiSafePayWeb As String,  _
                    ByVal PaytefHTTP_NO_TarjetaEnDevolucion As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Servidor")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Servidor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Puerto,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(TiempoEspera,Decimal)
            If (NumSerie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumSerie")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(NumSerie,String)
            End If
            If (TCOD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TCOD")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(TCOD,String)
            End If
            If (CabeceraTicketLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin1")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CabeceraTicketLin1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(CabeceraTicketExp1,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(CabeceraTicketCen1,Boolean)
            If (CabeceraTicketLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin2")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CabeceraTicketLin2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(CabeceraTicketExp2,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(CabeceraTicketCen2,Boolean)
            If (CabeceraTicketLin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin3")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CabeceraTicketLin3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(CabeceraTicketExp3,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(CabeceraTicketCen3,Boolean)
            If (CabeceraTicketLin4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin4")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CabeceraTicketLin4,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(CabeceraTicketExp4,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(CabeceraTicketCen4,Boolean)
            If (CabeceraTicketLin5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin5")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CabeceraTicketLin5,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(CabeceraTicketExp5,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(CabeceraTicketCen5,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(ActivoPAYTEF,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(ActivoePOMo,Boolean)
            If (ePOMo_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ePOMo_Usuario")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ePOMo_Usuario,String)
            End If
            If (ePOMo_Token Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ePOMo_Token")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ePOMo_Token,String)
            End If
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(NoImprimirTicket,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(ActivoORX,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(PuertoORX,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(ActivoCyteviaPay,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(PagoDirecto,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(ActivoTpvpc,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(TipoTpvpc,Integer)
            If (Tpvpc_Comercio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tpvpc_Comercio")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Tpvpc_Comercio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Tpvpc_Terminal,Decimal)
            If (Tpvpc_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tpvpc_Clave")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Tpvpc_Clave,String)
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(ActivarLog,Boolean)
            If (CyteviaPayIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CyteviaPayIP")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(CyteviaPayIP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(CyteviaPayPort,Decimal)
            If (CyteviaPayCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CyteviaPayCertificado")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(CyteviaPayCertificado,String)
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(ActivoPAYTEF_Web,Boolean)
            If (UsuarioPAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioPAYTEF_Web")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(UsuarioPAYTEF_Web,String)
            End If
            If (PasswordPAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordPAYTEF_Web")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PasswordPAYTEF_Web,String)
            End If
            If (TCOD_PAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TCOD_PAYTEF_Web")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(TCOD_PAYTEF_Web,String)
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(ActivoREDSYS_Web,Boolean)
            If (ComercioREDSYS_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ComercioREDSYS_Web")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(ComercioREDSYS_Web,String)
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(TerminalREDSYS_Web,Decimal)
            If (ClaveREDSYS_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClaveREDSYS_Web")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(ClaveREDSYS_Web,String)
            End If
            If (Comercio_GooglePay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comercio_GooglePay")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Comercio_GooglePay,String)
            End If
            If (Comercio_ApplePay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comercio_ApplePay")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Comercio_ApplePay,String)
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(ActivoEcopaynetWeb,Boolean)
            If (UsuarioEcopaynetWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioEcopaynetWeb")
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(UsuarioEcopaynetWeb,String)
            End If
            If (PasswordEcopaynetWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordEcopaynetWeb")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PasswordEcopaynetWeb,String)
            End If
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(PaytefReciboEstablecimiento,Decimal)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(PaytefReciboCliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(PasarelaTPVReciboEstablecimiento,Decimal)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(PasarelaTPVReciboCliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(ActivoMultiSafePayWeb,Boolean)
            If (ApiKeyMultiSafePayWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ApiKeyMultiSafePayWeb")
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ApiKeyMultiSafePayWeb,String)
            End If
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(PaytefHTTP_NO_TarjetaEnDevolucion,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Terminal As Decimal,  _
                    ByVal Servidor As String,  _
                    ByVal Puerto As Decimal,  _
                    ByVal TiempoEspera As Decimal,  _
                    ByVal NumSerie As String,  _
                    ByVal TCOD As String,  _
                    ByVal CabeceraTicketLin1 As String,  _
                    ByVal CabeceraTicketExp1 As Boolean,  _
                    ByVal CabeceraTicketCen1 As Boolean,  _
                    ByVal CabeceraTicketLin2 As String,  _
                    ByVal CabeceraTicketExp2 As Boolean,  _
                    ByVal CabeceraTicketCen2 As Boolean,  _
                    ByVal CabeceraTicketLin3 As String,  _
                    ByVal CabeceraTicketExp3 As Boolean,  _
                    ByVal CabeceraTicketCen3 As Boolean,  _
                    ByVal CabeceraTicketLin4 As String,  _
                    ByVal CabeceraTicketExp4 As Boolean,  _
                    ByVal CabeceraTicketCen4 As Boolean,  _
                    ByVal CabeceraTicketLin5 As String,  _
                    ByVal CabeceraTicketExp5 As Boolean,  _
                    ByVal CabeceraTicketCen5 As Boolean,  _
                    ByVal ActivoPAYTEF As Boolean,  _
                    ByVal ActivoePOMo As Boolean,  _
                    ByVal ePOMo_Usuario As String,  _
                    ByVal ePOMo_Token As String,  _
                    ByVal NoImprimirTicket As Boolean,  _
                    ByVal ActivoORX As Boolean,  _
                    ByVal PuertoORX As Decimal,  _
                    ByVal ActivoCyteviaPay As Boolean,  _
                    ByVal PagoDirecto As Boolean,  _
                    ByVal ActivoTpvpc As Boolean,  _
                    ByVal TipoTpvpc As Integer,  _
                    ByVal Tpvpc_Comercio As String,  _
                    ByVal Tpvpc_Terminal As Decimal,  _
                    ByVal Tpvpc_Clave As String,  _
                    ByVal ActivarLog As Boolean,  _
                    ByVal CyteviaPayIP As String,  _
                    ByVal CyteviaPayPort As Decimal,  _
                    ByVal CyteviaPayCertificado As String,  _
                    ByVal ActivoPAYTEF_Web As Boolean,  _
                    ByVal UsuarioPAYTEF_Web As String,  _
                    ByVal PasswordPAYTEF_Web As String,  _
                    ByVal TCOD_PAYTEF_Web As String,  _
                    ByVal ActivoREDSYS_Web As Boolean,  _
                    ByVal ComercioREDSYS_Web As String,  _
                    ByVal TerminalREDSYS_Web As Decimal,  _
                    ByVal ClaveREDSYS_Web As String,  _
                    ByVal Comercio_GooglePay As String,  _
                    ByVal Comercio_ApplePay As String,  _
                    ByVal ActivoEcopaynetWeb As Boolean,  _
                    ByVal UsuarioEcopaynetWeb As String,  _
                    ByVal PasswordEcopaynetWeb As String,  _
                    ByVal PaytefReciboEstablecimiento As Decimal,  _
                    ByVal PaytefReciboCliente As Decimal,  _
                    ByVal PasarelaTPVReciboEstablecimiento As Decimal,  _
                    ByVal PasarelaTPVReciboCliente As Decimal,  _
                    ByVal ActivoMultiSafePayWeb As Boolean,  _
                    ByVal ApiKeyMultiSafePayWeb As String,  _
                    ByVal PaytefHTTP_NO_TarjetaEnDevolucion As Boolean,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Servidor As String,  _
                    ByVal Original_Puerto As Decimal,  _
                    ByVal Original_TiempoEspera As Decimal,  _
                    ByVal Original_NumSerie As String,  _
                    ByVal Original_TCOD As String,  _
                    ByVal Original_CabeceraTicketLin1 As String,  _
                    ByVal Original_CabeceraTicketExp1 As Boolean,  _
                    ByVal Original_CabeceraTicketCen1 As Boolean,  _
                    ByVal Original_CabeceraTicketLin2 As String,  _
                    ByVal Original_CabeceraTicketExp2 As Boolean,  _
                    ByVal Original_CabeceraTicketCen2 As Boolean,  _
                    ByVal Original_CabeceraTicketLin3 As String,  _
                    ByVal Original_CabeceraTicketExp3 As Boolean,  _
                    ByVal Original_CabeceraTicketCen3 As Boolean,  _
                    ByVal Original_CabeceraTicketLin4 As String,  _
                    ByVal Original_CabeceraTicketExp4 As Boolean,  _
                    ByVal Original_CabeceraTicketCen4 As Boolean,  _
                    ByVal Original_CabeceraTicketLin5 As String,  _
                    ByVal Original_CabeceraTicketExp5 As Boolean,  _
                    ByVal Original_CabeceraTicketCen5 As Boolean,  _
                    ByVal Original_ActivoPAYTEF As Boolean,  _
                    ByVal Original_ActivoePOMo As Boolean,  _
                    ByVal Original_ePOMo_Usuario As String,  _
                    ByVal Original_ePOMo_Token As String,  _
                    ByVal Original_NoImprimirTicket As Boolean,  _
                    ByVal Original_ActivoORX As Boolean,  _
                    ByVal Original_PuertoORX As Decimal,  _
                    ByVal Original_ActivoCyteviaPay As Boolean,  _
                    ByVal Original_PagoDirecto As Boolean,  _
                    ByVal Original_ActivoTpvpc As Boolean,  _
                    ByVal Original_TipoTpvpc As Integer,  _
                    ByVal Original_Tpvpc_Comercio As String,  _
                    ByVal Original_Tpvpc_Terminal As Decimal,  _
                    ByVal Original_Tpvpc_Clave As String,  _
                    ByVal Original_ActivarLog As Boolean,  _
                    ByVal Original_CyteviaPayIP As String,  _
                    ByVal Original_CyteviaPayPort As Decimal,  _
                    ByVal Original_CyteviaPayCertificado As String,  _
                    ByVal Original_ActivoPAYTEF_Web As Boolean,  _
                    ByVal Original_UsuarioPAYTEF_Web As String,  _
                    ByVal Original_PasswordPAYTEF_Web As String,  _
                    ByVal Original_TCOD_PAYTEF_Web As String,  _
                    ByVal Original_ActivoREDSYS_Web As Boolean,  _
                    ByVal Original_ComercioREDSYS_Web As String,  _
                    ByVal Original_TerminalREDSYS_Web As Decimal,  _
                    ByVal Original_ClaveREDSYS_Web As String,  _
                    ByVal Original_Comercio_GooglePay As String,  _
                    ByVal Original_Comercio_ApplePay As String,  _
                    ByVal Original_ActivoEcopaynetWeb As Boolean,  _
                    ByVal Original_UsuarioEcopaynetWeb As String,  _
                    ByVal Original_PasswordEcopaynetWeb As String,  _
                    ByVal Original_PaytefReciboEstablecimiento As Decimal,  _
                    ByVal Original_PaytefReciboCliente As Decimal,  _
                    ByVal Original_PasarelaTPVReciboEstablecimiento As Decimal,  _
                    ByVal Original_PasarelaTPVReciboCliente As Decimal,  _
                    ByVal Original_ActivoMultiSafePayWeb As Boolean,  _
                    ByVal Original_ApiKeyMultiSafePayWeb As String,  _
                    ByVal Original_PaytefHTTP_NO_TarjetaEnDevolucion As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Servidor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Puerto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TiempoEspera,Decimal)
            If (NumSerie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumSerie")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(NumSerie,String)
            End If
            If (TCOD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TCOD")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TCOD,String)
            End If
            If (CabeceraTicketLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin1")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CabeceraTicketLin1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CabeceraTicketExp1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CabeceraTicketCen1,Boolean)
            If (CabeceraTicketLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin2")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CabeceraTicketLin2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CabeceraTicketExp2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CabeceraTicketCen2,Boolean)
            If (CabeceraTicketLin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin3")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CabeceraTicketLin3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CabeceraTicketExp3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CabeceraTicketCen3,Boolean)
            If (CabeceraTicketLin4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin4")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CabeceraTicketLin4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CabeceraTicketExp4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CabeceraTicketCen4,Boolean)
            If (CabeceraTicketLin5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CabeceraTicketLin5")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CabeceraTicketLin5,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CabeceraTicketExp5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CabeceraTicketCen5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ActivoPAYTEF,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(ActivoePOMo,Boolean)
            If (ePOMo_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ePOMo_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ePOMo_Usuario,String)
            End If
            If (ePOMo_Token Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ePOMo_Token")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ePOMo_Token,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(NoImprimirTicket,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(ActivoORX,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PuertoORX,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(ActivoCyteviaPay,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PagoDirecto,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(ActivoTpvpc,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TipoTpvpc,Integer)
            If (Tpvpc_Comercio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tpvpc_Comercio")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Tpvpc_Comercio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Tpvpc_Terminal,Decimal)
            If (Tpvpc_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tpvpc_Clave")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Tpvpc_Clave,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ActivarLog,Boolean)
            If (CyteviaPayIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CyteviaPayIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(CyteviaPayIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(CyteviaPayPort,Decimal)
            If (CyteviaPayCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CyteviaPayCertificado")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(CyteviaPayCertificado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(ActivoPAYTEF_Web,Boolean)
            If (UsuarioPAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioPAYTEF_Web")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(UsuarioPAYTEF_Web,String)
            End If
            If (PasswordPAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordPAYTEF_Web")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(PasswordPAYTEF_Web,String)
            End If
            If (TCOD_PAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TCOD_PAYTEF_Web")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(TCOD_PAYTEF_Web,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ActivoREDSYS_Web,Boolean)
            If (ComercioREDSYS_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ComercioREDSYS_Web")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(ComercioREDSYS_Web,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(TerminalREDSYS_Web,Decimal)
            If (ClaveREDSYS_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClaveREDSYS_Web")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(ClaveREDSYS_Web,String)
            End If
            If (Comercio_GooglePay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comercio_GooglePay")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Comercio_GooglePay,String)
            End If
            If (Comercio_ApplePay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comercio_ApplePay")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Comercio_ApplePay,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(ActivoEcopaynetWeb,Boolean)
            If (UsuarioEcopaynetWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioEcopaynetWeb")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(UsuarioEcopaynetWeb,String)
            End If
            If (PasswordEcopaynetWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordEcopaynetWeb")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(PasswordEcopaynetWeb,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(PaytefReciboEstablecimiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(PaytefReciboCliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(PasarelaTPVReciboEstablecimiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(PasarelaTPVReciboCliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(ActivoMultiSafePayWeb,Boolean)
            If (ApiKeyMultiSafePayWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ApiKeyMultiSafePayWeb")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(ApiKeyMultiSafePayWeb,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(PaytefHTTP_NO_TarjetaEnDevolucion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Terminal,Decimal)
            If (Original_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Servidor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Puerto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_TiempoEspera,Decimal)
            If (Original_NumSerie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumSerie")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_NumSerie,String)
            End If
            If (Original_TCOD Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TCOD")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_TCOD,String)
            End If
            If (Original_CabeceraTicketLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin1")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_CabeceraTicketLin1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_CabeceraTicketExp1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_CabeceraTicketCen1,Boolean)
            If (Original_CabeceraTicketLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin2")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_CabeceraTicketLin2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_CabeceraTicketExp2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_CabeceraTicketCen2,Boolean)
            If (Original_CabeceraTicketLin3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin3")
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_CabeceraTicketLin3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_CabeceraTicketExp3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_CabeceraTicketCen3,Boolean)
            If (Original_CabeceraTicketLin4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin4")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_CabeceraTicketLin4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_CabeceraTicketExp4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_CabeceraTicketCen4,Boolean)
            If (Original_CabeceraTicketLin5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CabeceraTicketLin5")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_CabeceraTicketLin5,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_CabeceraTicketExp5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_CabeceraTicketCen5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_ActivoPAYTEF,Boolean)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_ActivoePOMo,Boolean)
            If (Original_ePOMo_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ePOMo_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_ePOMo_Usuario,String)
            End If
            If (Original_ePOMo_Token Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ePOMo_Token")
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_ePOMo_Token,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_NoImprimirTicket,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_ActivoORX,Boolean)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_PuertoORX,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_ActivoCyteviaPay,Boolean)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_PagoDirecto,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_ActivoTpvpc,Boolean)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_TipoTpvpc,Integer)
            If (Original_Tpvpc_Comercio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tpvpc_Comercio")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Tpvpc_Comercio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Tpvpc_Terminal,Decimal)
            If (Original_Tpvpc_Clave Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tpvpc_Clave")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Tpvpc_Clave,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_ActivarLog,Boolean)
            If (Original_CyteviaPayIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CyteviaPayIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_CyteviaPayIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_CyteviaPayPort,Decimal)
            If (Original_CyteviaPayCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CyteviaPayCertificado")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_CyteviaPayCertificado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_ActivoPAYTEF_Web,Boolean)
            If (Original_UsuarioPAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioPAYTEF_Web")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_UsuarioPAYTEF_Web,String)
            End If
            If (Original_PasswordPAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordPAYTEF_Web")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_PasswordPAYTEF_Web,String)
            End If
            If (Original_TCOD_PAYTEF_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TCOD_PAYTEF_Web")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_TCOD_PAYTEF_Web,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_ActivoREDSYS_Web,Boolean)
            If (Original_ComercioREDSYS_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ComercioREDSYS_Web")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_ComercioREDSYS_Web,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_TerminalREDSYS_Web,Decimal)
            If (Original_ClaveREDSYS_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClaveREDSYS_Web")
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_ClaveREDSYS_Web,String)
            End If
            If (Original_Comercio_GooglePay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comercio_GooglePay")
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Comercio_GooglePay,String)
            End If
            If (Original_Comercio_ApplePay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comercio_ApplePay")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Comercio_ApplePay,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_ActivoEcopaynetWeb,Boolean)
            If (Original_UsuarioEcopaynetWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioEcopaynetWeb")
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_UsuarioEcopaynetWeb,String)
            End If
            If (Original_PasswordEcopaynetWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordEcopaynetWeb")
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_PasswordEcopaynetWeb,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_PaytefReciboEstablecimiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_PaytefReciboCliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_PasarelaTPVReciboEstablecimiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_PasarelaTPVReciboCliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_ActivoMultiSafePayWeb,Boolean)
            If (Original_ApiKeyMultiSafePayWeb Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ApiKeyMultiSafePayWeb")
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_ApiKeyMultiSafePayWeb,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_PaytefHTTP_NO_TarjetaEnDevolucion,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Servidor As String,  _
                    ByVal Puerto As Decimal,  _
                    ByVal TiempoEspera As Decimal,  _
                    ByVal NumSerie As String,  _
                    ByVal TCOD As String,  _
                    ByVal CabeceraTicketLin1 As String,  _
                    ByVal CabeceraTicketExp1 As Boolean,  _
                    ByVal CabeceraTicketCen1 As Boolean,  _
                    ByVal CabeceraTicketLin2 As String,  _
                    ByVal CabeceraTicketExp2 As Boolean,  _
                    ByVal CabeceraTicketCen2 As Boolean,  _
                    ByVal CabeceraTicketLin3 As String,  _
                    ByVal CabeceraTicketExp3 As Boolean,  _
                    ByVal CabeceraTicketCen3 As Boolean,  _
                    ByVal CabeceraTicketLin4 As String,  _
                    ByVal CabeceraTicketExp4 As Boolean,  _
                    ByVal CabeceraTicketCen4 As Boolean,  _
                    ByVal CabeceraTicketLin5 As String,  _
                    ByVal CabeceraTicketExp5 As Boolean,  _
                    ByVal CabeceraTicketCen5 As Boolean,  _
                    ByVal ActivoPAYTEF As Boolean,  _
                    ByVal ActivoePOMo As Boolean,  _
                    ByVal ePOMo_Usuario As String,  _
                    ByVal ePOMo_Token As String,  _
                    ByVal NoImprimirTicket As Boolean,  _
                    ByVal ActivoORX As Boolean,  _
                    ByVal PuertoORX As Decimal,  _
                    ByVal ActivoCyteviaPay As Boolean,  _
                    ByVal PagoDirecto As Boolean,  _
                    ByVal ActivoTpvpc As Boolean,  _
                    ByVal TipoTpvpc As Integer,  _
                    ByVal Tpvpc_Comercio As String,  _
                    ByVal Tpvpc_Terminal As Decimal,  _
                    ByVal Tpvpc_Clave As String,  _
                    ByVal ActivarLog As Boolean,  _
                    ByVal CyteviaPayIP As String,  _
                    ByVal CyteviaPayPort As Decimal,  _
                    ByVal CyteviaPayCertificado As String,  _
                    ByVal ActivoPAYTEF_Web As Boolean,  _
                    ByVal UsuarioPAYTEF_Web As String,  _
                    ByVal PasswordPAYTEF_Web As String,  _
                    ByVal TCOD_PAYTEF_Web As String,  _
                    ByVal ActivoREDSYS_Web As Boolean,  _
                    ByVal ComercioREDSYS_Web As String,  _
                    ByVal TerminalREDSYS_Web As Decimal,  _
                    ByVal ClaveREDSYS_Web As String,  _
                    ByVal Comercio_GooglePay As String,  _
                    ByVal Comercio_ApplePay As String,  _
                    ByVal ActivoEcopaynetWeb As Boolean,  _
                    ByVal UsuarioEcopaynetWeb As String,  _
                    ByVal PasswordEcopaynetWeb As String,  _
                    ByVal PaytefReciboEstablecimiento As Decimal,  _
                    ByVal PaytefReciboCliente As Decimal,  _
                    ByVal PasarelaTPVReciboEstablecimiento As Decimal,  _
                    ByVal PasarelaTPVReciboCliente As Decimal,  _
                    ByVal ActivoMultiSafePayWeb As Boolean,  _
                    ByVal ApiKeyMultiSafePayWeb As String,  _
                    ByVal PaytefHTTP_NO_TarjetaEnDevolucion As Boolean,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Servidor As String,  _
                    ByVal Original_Puerto As Decimal,  _
                    ByVal Original_TiempoEspera As Decimal,  _
                    ByVal Original_NumSerie As String,  _
                    ByVal Original_TCOD As String,  _
                    ByVal Original_CabeceraTicketLin1 As String,  _
                    ByVal Original_CabeceraTicketExp1 As Boolean,  _
                    ByVal Original_CabeceraTicketCen1 As Boolean,  _
                    ByVal Original_CabeceraTicketLin2 As String,  _
                    ByVal Original_CabeceraTicketExp2 As Boolean,  _
                    ByVal Original_CabeceraTicketCen2 As Boolean,  _
                    ByVal Original_CabeceraTicketLin3 As String,  _
                    ByVal Original_CabeceraTicketExp3 As Boolean,  _
                    ByVal Original_CabeceraTicketCen3 As Boolean,  _
                    ByVal Original_CabeceraTicketLin4 As String,  _
                    ByVal Original_CabeceraTicketExp4 As Boolean,  _
                    ByVal Original_CabeceraTicketCen4 As Boolean,  _
                    ByVal Original_CabeceraTicketLin5 As String,  _
                    ByVal Original_CabeceraTicketExp5 As Boolean,  _
                    ByVal Original_CabeceraTicketCen5 As Boolean,  _
                    ByVal Original_ActivoPAYTEF As Boolean,  _
                    ByVal Original_ActivoePOMo As Boolean,  _
                    ByVal Original_ePOMo_Usuario As String,  _
                    ByVal Original_ePOMo_Token As String,  _
                    ByVal Original_NoImprimirTicket As Boolean,  _
                    ByVal Original_ActivoORX As Boolean,  _
                    ByVal Original_PuertoORX As Decimal,  _
                    ByVal Original_ActivoCyteviaPay As Boolean,  _
                    ByVal Original_PagoDirecto As Boolean,  _
                    ByVal Original_ActivoTpvpc As Boolean,  _
                    ByVal Original_TipoTpvpc As Integer,  _
                    ByVal Original_Tpvpc_Comercio As String,  _
                    ByVal Original_Tpvpc_Terminal As Decimal,  _
                    ByVal Original_Tpvpc_Clave As String,  _
                    ByVal Original_ActivarLog As Boolean,  _
                    ByVal Original_CyteviaPayIP As String,  _
                    ByVal Original_CyteviaPayPort As Decimal,  _
                    ByVal Original_CyteviaPayCertificado As String,  _
                    ByVal Original_ActivoPAYTEF_Web As Boolean,  _
                    ByVal Original_UsuarioPAYTEF_Web As String,  _
                    ByVal Original_PasswordPAYTEF_Web As String,  _
                    ByVal Original_TCOD_PAYTEF_Web As String,  _
                    ByVal Original_ActivoREDSYS_Web As Boolean,  _
                    ByVal Original_ComercioREDSYS_Web As String,  _
                    ByVal Original_TerminalREDSYS_Web As Decimal,  _
                    ByVal Original_ClaveREDSYS_Web As String,  _
                    ByVal Original_Comercio_GooglePay As String,  _
                    ByVal Original_Comercio_ApplePay As String,  _
                    ByVal Original_ActivoEcopaynetWeb As Boolean,  _
                    ByVal Original_UsuarioEcopaynetWeb As String,  _
                    ByVal Original_PasswordEcopaynetWeb As String,  _
                    ByVal Original_PaytefReciboEstablecimiento As Decimal,  _
                    ByVal Original_PaytefReciboCliente As Decimal,  _
                    ByVal Original_PasarelaTPVReciboEstablecimiento As Decimal,  _
                    ByVal Original_PasarelaTPVReciboCliente As Decimal,  _
                    ByVal Original_ActivoMultiSafePayWeb As Boolean,  _
                    ByVal Original_ApiKeyMultiSafePayWeb As String,  _
                    ByVal Original_PaytefHTTP_NO_TarjetaEnDevolucion As Boolean) As Integer
            Return Me.Update(Original_Terminal, Servidor, Puerto, TiempoEspera, NumSerie, TCOD, CabeceraTicketLin1, CabeceraTicketExp1, CabeceraTicketCen1, CabeceraTicketLin2, CabeceraTicketExp2, CabeceraTicketCen2, CabeceraTicketLin3, CabeceraTicketExp3, CabeceraTicketCen3, CabeceraTicketLin4, CabeceraTicketExp4, CabeceraTicketCen4, CabeceraTicketLin5, CabeceraTicketExp5, CabeceraTicketCen5, ActivoPAYTEF, ActivoePOMo, ePOMo_Usuario, ePOMo_Token, NoImprimirTicket, ActivoORX, PuertoORX, ActivoCyteviaPay, PagoDirecto, ActivoTpvpc, TipoTpvpc, Tpvpc_Comercio, Tpvpc_Terminal,  _
                    Tpvpc_Clave, ActivarLog, CyteviaPayIP, CyteviaPayPort, CyteviaPayCertificado, ActivoPAYTEF_Web, UsuarioPAYTEF_Web, PasswordPAYTEF_Web, TCOD_PAYTEF_Web, ActivoREDSYS_Web, ComercioREDSYS_Web, TerminalREDSYS_Web, ClaveREDSYS_Web, Comercio_GooglePay, Comercio_ApplePay, ActivoEcopaynetWeb, UsuarioEcopaynetWeb, PasswordEcopaynetWeb, PaytefReciboEstablecimiento, PaytefReciboCliente, PasarelaTPVReciboEstablecimiento, PasarelaTPVReciboCliente, ActivoMultiSafePayWeb, ApiKeyMultiSafePayWeb, PaytefHTTP_NO_TarjetaEnDevolucion, Original_Terminal, Original_Servidor, Original_Puerto, Original_TiempoEspera, Original_NumSerie, Original_TCOD, Original_CabeceraTicketLin1, Original_CabeceraTicketExp1, Original_CabeceraTicketCen1, Original_CabeceraTicketLin2, Original_CabeceraTicketExp2, Original_CabeceraTicketCen2, Original_CabeceraTicketLin3, Original_CabeceraTicketExp3, Original_CabeceraTicketCen3, Original_CabeceraTicketLin4, Original_CabeceraTicketExp4, Original_CabeceraTicketCen4, Original_CabeceraTicketLin5, Original_CabeceraTicketExp5, Original_CabeceraTicketCen5, Original_ActivoPAYTEF,  _
                    Original_ActivoePOMo, Original_ePOMo_Usuario, Original_ePOMo_Token, Original_NoImprimirTicket, Original_ActivoORX, Original_PuertoORX, Original_ActivoCyteviaPay, Original_PagoDirecto, Original_ActivoTpvpc, Original_TipoTpvpc, Original_Tpvpc_Comercio, Original_Tpvpc_Terminal, Original_Tpvpc_Clave, Original_ActivarLog, Original_CyteviaPayIP, Original_CyteviaPayPort, Original_CyteviaPayCertificado, Original_ActivoPAYTEF_Web, Original_UsuarioPAYTEF_Web, Original_PasswordPAYTEF_Web, Original_TCOD_PAYTEF_Web, Original_ActivoREDSYS_Web, Original_ComercioREDSYS_Web, Original_TerminalREDSYS_Web, Original_ClaveREDSYS_Web, Original_Comercio_GooglePay, Original_Comercio_ApplePay, Original_ActivoEcopaynetWeb, Original_UsuarioEcopaynetWeb, Original_PasswordEcopaynetWeb, Original_PaytefReciboEstablecimiento, Original_PaytefReciboCliente, Original_PasarelaTPVReciboEstablecimiento, Original_PasarelaTPVReciboCliente, Original_ActivoMultiSafePayWeb, Original_ApiKeyMultiSafePayWeb, Original_PaytefHTTP_NO_TarjetaEnDevolucion)
        End Function
    End Class
    
End Namespace
