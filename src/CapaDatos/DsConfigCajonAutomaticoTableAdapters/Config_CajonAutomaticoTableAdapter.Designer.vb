Option Strict Off
Option Explicit On

Namespace DsConfigCajonAutomaticoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_CajonAutomaticoTableAdapter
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
            tableMapping.DataSetTable = "Config_CajonAutomatico"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Activo", "Activo")
            tableMapping.ColumnMappings.Add("FP_Manual", "FP_Manual")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("ModoCobro", "ModoCobro")
            tableMapping.ColumnMappings.Add("PFN_Identificador", "PFN_Identificador")
            tableMapping.ColumnMappings.Add("CK_PortB", "CK_PortB")
            tableMapping.ColumnMappings.Add("CK_PortD", "CK_PortD")
            tableMapping.ColumnMappings.Add("CK_PortH", "CK_PortH")
            tableMapping.ColumnMappings.Add("CK_PortP", "CK_PortP")
            tableMapping.ColumnMappings.Add("ConSeleccionPago", "ConSeleccionPago")
            tableMapping.ColumnMappings.Add("CashGuardPort", "CashGuardPort")
            tableMapping.ColumnMappings.Add("CashGuardLogin", "CashGuardLogin")
            tableMapping.ColumnMappings.Add("CashGuardPassword", "CashGuardPassword")
            tableMapping.ColumnMappings.Add("Infinity_FCC_IP", "Infinity_FCC_IP")
            tableMapping.ColumnMappings.Add("Infinity_Events_IP", "Infinity_Events_IP")
            tableMapping.ColumnMappings.Add("Infinity_Events_Port", "Infinity_Events_Port")
            tableMapping.ColumnMappings.Add("CashCubeIP", "CashCubeIP")
            tableMapping.ColumnMappings.Add("CashCubePort", "CashCubePort")
            tableMapping.ColumnMappings.Add("CConnectorIP", "CConnectorIP")
            tableMapping.ColumnMappings.Add("CConnectorPort", "CConnectorPort")
            tableMapping.ColumnMappings.Add("CConnectorPath", "CConnectorPath")
            tableMapping.ColumnMappings.Add("CK2_IP", "CK2_IP")
            tableMapping.ColumnMappings.Add("CK2_Port1", "CK2_Port1")
            tableMapping.ColumnMappings.Add("CK2_Port2", "CK2_Port2")
            tableMapping.ColumnMappings.Add("SafePayIP", "SafePayIP")
            tableMapping.ColumnMappings.Add("SafePayPort", "SafePayPort")
            tableMapping.ColumnMappings.Add("SafePayLog", "SafePayLog")
            tableMapping.ColumnMappings.Add("SafePayLimit1", "SafePayLimit1")
            tableMapping.ColumnMappings.Add("SafePayLimit2", "SafePayLimit2")
            tableMapping.ColumnMappings.Add("BipProcessIP", "BipProcessIP")
            tableMapping.ColumnMappings.Add("BipProcessPort", "BipProcessPort")
            tableMapping.ColumnMappings.Add("BipProcessPath", "BipProcessPath")
            tableMapping.ColumnMappings.Add("LimiteAntirroboPago", "LimiteAntirroboPago")
            tableMapping.ColumnMappings.Add("LimiteAntirroboCambio", "LimiteAntirroboCambio")
            tableMapping.ColumnMappings.Add("BloquearTransfPago", "BloquearTransfPago")
            tableMapping.ColumnMappings.Add("PayDeskIP", "PayDeskIP")
            tableMapping.ColumnMappings.Add("PayDeskPort", "PayDeskPort")
            tableMapping.ColumnMappings.Add("PayDeskCertificado", "PayDeskCertificado")
            tableMapping.ColumnMappings.Add("PayDeskPassword", "PayDeskPassword")
            tableMapping.ColumnMappings.Add("CashPhenixIP", "CashPhenixIP")
            tableMapping.ColumnMappings.Add("CashPhenixPort", "CashPhenixPort")
            tableMapping.ColumnMappings.Add("CashPhenixPath", "CashPhenixPath")
            tableMapping.ColumnMappings.Add("MostrarEnVisor", "MostrarEnVisor")
            tableMapping.ColumnMappings.Add("MostrarEnVisorLin1", "MostrarEnVisorLin1")
            tableMapping.ColumnMappings.Add("MostrarEnVisorLin2", "MostrarEnVisorLin2")
            tableMapping.ColumnMappings.Add("MostrarEnSegundaPantalla", "MostrarEnSegundaPantalla")
            tableMapping.ColumnMappings.Add("MostrarEnSegundaPantallaLin1", "MostrarEnSegundaPantallaLin1")
            tableMapping.ColumnMappings.Add("MostrarEnSegundaPantallaLin2", "MostrarEnSegundaPantallaLin2")
            tableMapping.ColumnMappings.Add("ImaCashDirectorio", "ImaCashDirectorio")
            tableMapping.ColumnMappings.Add("PriorizarCantidadFondoCaja", "PriorizarCantidadFondoCaja")
            tableMapping.ColumnMappings.Add("CantidadFondoCaja", "CantidadFondoCaja")
            tableMapping.ColumnMappings.Add("ProsegurIP", "ProsegurIP")
            tableMapping.ColumnMappings.Add("ProsegurUser", "ProsegurUser")
            tableMapping.ColumnMappings.Add("ProsegurPassword", "ProsegurPassword")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_CajonAutomatico] WHERE (([Terminal] = @Original_Terminal) AN"& _ 
                "D ([Activo] = @Original_Activo) AND ([FP_Manual] = @Original_FP_Manual) AND ([Ti"& _ 
                "po] = @Original_Tipo) AND ([ModoCobro] = @Original_ModoCobro) AND ([PFN_Identifi"& _ 
                "cador] = @Original_PFN_Identificador) AND ([CK_PortB] = @Original_CK_PortB) AND "& _ 
                "([CK_PortD] = @Original_CK_PortD) AND ([CK_PortH] = @Original_CK_PortH) AND ([CK"& _ 
                "_PortP] = @Original_CK_PortP) AND ([ConSeleccionPago] = @Original_ConSeleccionPa"& _ 
                "go) AND ([CashGuardPort] = @Original_CashGuardPort) AND ([CashGuardLogin] = @Ori"& _ 
                "ginal_CashGuardLogin) AND ([CashGuardPassword] = @Original_CashGuardPassword) AN"& _ 
                "D ([Infinity_FCC_IP] = @Original_Infinity_FCC_IP) AND ([Infinity_Events_IP] = @O"& _ 
                "riginal_Infinity_Events_IP) AND ([Infinity_Events_Port] = @Original_Infinity_Eve"& _ 
                "nts_Port) AND ([CashCubeIP] = @Original_CashCubeIP) AND ([CashCubePort] = @Origi"& _ 
                "nal_CashCubePort) AND ([CConnectorIP] = @Original_CConnectorIP) AND ([CConnectorP"& _ 
                "ort] = @Original_CConnectorPort) AND ([CConnectorPath] = @Original_CConnectorPat"& _ 
                "h) AND ([CK2_IP] = @Original_CK2_IP) AND ([CK2_Port1] = @Original_CK2_Port1) AND"& _ 
                " ([CK2_Port2] = @Original_CK2_Port2) AND ([SafePayIP] = @Original_SafePayIP) AND"& _ 
                " ([SafePayPort] = @Original_SafePayPort) AND ([SafePayLog] = @Original_SafePayLog"& _ 
                ") AND ([SafePayLimit1] = @Original_SafePayLimit1) AND ([SafePayLimit2] = @Origina"& _ 
                "l_SafePayLimit2) AND ([BipProcessIP] = @Original_BipProcessIP) AND ([BipProcessPo"& _ 
                "rt] = @Original_BipProcessPort) AND ([BipProcessPath] = @Original_BipProcessPath)"& _ 
                " AND ([LimiteAntirroboPago] = @Original_LimiteAntirroboPago) AND ([LimiteAntirrob"& _ 
                "oCambio] = @Original_LimiteAntirroboCambio) AND ([BloquearTransfPago] = @Origina"& _ 
                "l_BloquearTransfPago) AND ([PayDeskIP] = @Original_PayDeskIP) AND ([PayDeskPort]"& _ 
                " = @Original_PayDeskPort) AND ([PayDeskCertificado] = @Original_PayDeskCertifica"& _ 
                "do) AND ([PayDeskPassword] = @Original_PayDeskPassword) AND ([CashPhenixIP] = @Or"& _ 
                "iginal_CashPhenixIP) AND ([CashPhenixPort] = @Original_CashPhenixPort) AND ([Cash"& _ 
                "PhenixPath] = @Original_CashPhenixPath) AND ([MostrarEnVisor] = @Original_Mostrar"& _ 
                "EnVisor) AND ([MostrarEnVisorLin1] = @Original_MostrarEnVisorLin1) AND ([Mostrar"& _ 
                "EnVisorLin2] = @Original_MostrarEnVisorLin2) AND ([MostrarEnSegundaPantalla] = @O"& _ 
                "riginal_MostrarEnSegundaPantalla) AND ([MostrarEnSegundaPantallaLin1] = @Original"& _ 
                "_MostrarEnSegundaPantallaLin1) AND ([MostrarEnSegundaPantallaLin2] = @Original_Mo"& _ 
                "strarEnSegundaPantallaLin2) AND ([ImaCashDirectorio] = @Original_ImaCashDirectori"& _ 
                "o) AND ([PriorizarCantidadFondoCaja] = @Original_PriorizarCantidadFondoCaja) AND"& _ 
                " ([CantidadFondoCaja] = @Original_CantidadFondoCaja) AND ([ProsegurIP] = @Origina"& _ 
                "l_ProsegurIP) AND ([ProsegurUser] = @Original_ProsegurUser) AND ([ProsegurPasswor"& _ 
                "d] = @Original_ProsegurPassword))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FP_Manual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FP_Manual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoCobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ModoCobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK_PortB", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK_PortD", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK_PortH", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK_PortP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConSeleccionPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConSeleccionPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashGuardPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CashGuardPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashGuardLogin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashGuardLogin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashGuardPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashGuardPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Infinity_FCC_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Infinity_FCC_IP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Infinity_Events_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Infinity_Events_IP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Infinity_Events_Port", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Infinity_Events_Port", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashCubeIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashCubeIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashCubePort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CashCubePort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CConnectorIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CConnectorIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CConnectorPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CConnectorPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CConnectorPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CConnectorPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK2_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CK2_IP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK2_Port1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CK2_Port1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK2_Port2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CK2_Port2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafePayIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafePayIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafePayPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "SafePayPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafePayLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafePayLog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafePayLimit1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SafePayLimit1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafePayLimit2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SafePayLimit2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BipProcessIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BipProcessIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BipProcessPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "BipProcessPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BipProcessPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BipProcessPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LimiteAntirroboPago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAntirroboPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LimiteAntirroboCambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAntirroboCambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BloquearTransfPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloquearTransfPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PayDeskIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PayDeskPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PayDeskPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PayDeskCertificado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskCertificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PayDeskPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashPhenixIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashPhenixIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashPhenixPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CashPhenixPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashPhenixPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashPhenixPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnVisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnVisorLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisorLin1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnVisorLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisorLin2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnSegundaPantalla", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnSegundaPantallaLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantallaLin1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnSegundaPantallaLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantallaLin2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImaCashDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImaCashDirectorio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriorizarCantidadFondoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorizarCantidadFondoCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadFondoCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "CantidadFondoCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProsegurIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProsegurUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProsegurPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_CajonAutomatico] ([Terminal], [Activo], [FP_Manual], [Tipo], "& _ 
                "[ModoCobro], [PFN_Identificador], [CK_PortB], [CK_PortD], [CK_PortH], [CK_PortP]"& _ 
                ", [ConSeleccionPago], [CashGuardPort], [CashGuardLogin], [CashGuardPassword], [I"& _ 
                "nfinity_FCC_IP], [Infinity_Events_IP], [Infinity_Events_Port], [CashCubeIP], [Ca"& _ 
                "shCubePort], [CConnectorIP], [CConnectorPort], [CConnectorPath], [CK2_IP], [CK2_"& _ 
                "Port1], [CK2_Port2], [SafePayIP], [SafePayPort], [SafePayLog], [SafePayLimit1], "& _ 
                "[SafePayLimit2], [BipProcessIP], [BipProcessPort], [BipProcessPath], [LimiteAnti"& _ 
                "rroboPago], [LimiteAntirroboCambio], [BloquearTransfPago], [PayDeskIP], [PayDesk"& _ 
                "Port], [PayDeskCertificado], [PayDeskPassword], [CashPhenixIP], [CashPhenixPort]"& _ 
                ", [CashPhenixPath], [MostrarEnVisor], [MostrarEnVisorLin1], [MostrarEnVisorLin2]"& _ 
                ", [MostrarEnSegundaPantalla], [MostrarEnSegundaPantallaLin1], [MostrarEnSegundaP"& _ 
                "antallaLin2], [ImaCashDirectorio], [PriorizarCantidadFondoCaja], [CantidadFondoC"& _ 
                "aja], [ProsegurIP], [ProsegurUser], [ProsegurPassword]) VALUES (@Terminal, @Acti"& _ 
                "vo, @FP_Manual, @Tipo, @ModoCobro, @PFN_Identificador, @CK_PortB, @CK_PortD, @CK"& _ 
                "_PortH, @CK_PortP, @ConSeleccionPago, @CashGuardPort, @CashGuardLogin, @CashGuar"& _ 
                "dPassword, @Infinity_FCC_IP, @Infinity_Events_IP, @Infinity_Events_Port, @CashCu"& _ 
                "beIP, @CashCubePort, @CConnectorIP, @CConnectorPort, @CConnectorPath, @CK2_IP, @"& _ 
                "CK2_Port1, @CK2_Port2, @SafePayIP, @SafePayPort, @SafePayLog, @SafePayLimit1, @S"& _ 
                "afePayLimit2, @BipProcessIP, @BipProcessPort, @BipProcessPath, @LimiteAntirroboPa"& _ 
                "go, @LimiteAntirroboCambio, @BloquearTransfPago, @PayDeskIP, @PayDeskPort, @PayD"& _ 
                "eskCertificado, @PayDeskPassword, @CashPhenixIP, @CashPhenixPort, @CashPhenixPat"& _ 
                "h, @MostrarEnVisor, @MostrarEnVisorLin1, @MostrarEnVisorLin2, @MostrarEnSegundaP"& _ 
                "antalla, @MostrarEnSegundaPantallaLin1, @MostrarEnSegundaPantallaLin2, @ImaCashD"& _ 
                "irectorio, @PriorizarCantidadFondoCaja, @CantidadFondoCaja, @ProsegurIP, @Prosegur"& _ 
                "User, @ProsegurPassword);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Activo, FP_Manual, Tipo,"& _ 
                " ModoCobro, PFN_Identificador, CK_PortB, CK_PortD, CK_PortH, CK_PortP, ConSeleccio"& _ 
                "nPago, CashGuardPort, CashGuardLogin, CashGuardPassword, Infinity_FCC_IP, Infinit"& _ 
                "y_Events_IP, Infinity_Events_Port, CashCubeIP, CashCubePort, CConnectorIP, CConne"& _ 
                "ctorPort, CConnectorPath, CK2_IP, CK2_Port1, CK2_Port2, SafePayIP, SafePayPort, "& _ 
                "SafePayLog, SafePayLimit1, SafePayLimit2, BipProcessIP, BipProcessPort, BipProces"& _ 
                "sPath, LimiteAntirroboPago, LimiteAntirroboCambio, BloquearTransfPago, PayDeskIP"& _ 
                ", PayDeskPort, PayDeskCertificado, PayDeskPassword, CashPhenixIP, CashPhenixPort"& _ 
                ", CashPhenixPath, MostrarEnVisor, MostrarEnVisorLin1, MostrarEnVisorLin2, Mostrar"& _ 
                "EnSegundaPantalla, MostrarEnSegundaPantallaLin1, MostrarEnSegundaPantallaLin2, Im"& _ 
                "aCashDirectorio, PriorizarCantidadFondoCaja, CantidadFondoCaja, ProsegurIP, Prose"& _ 
                "gurUser, ProsegurPassword FROM Config_CajonAutomatico WHERE (Terminal = @Termina"& _ 
                "l)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FP_Manual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FP_Manual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoCobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ModoCobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK_PortB", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK_PortD", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK_PortH", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK_PortP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConSeleccionPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConSeleccionPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashGuardPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CashGuardPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashGuardLogin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashGuardLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashGuardPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashGuardPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Infinity_FCC_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Infinity_FCC_IP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Infinity_Events_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Infinity_Events_IP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Infinity_Events_Port", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Infinity_Events_Port", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashCubeIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashCubeIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashCubePort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CashCubePort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CConnectorIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CConnectorIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CConnectorPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CConnectorPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CConnectorPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CConnectorPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK2_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CK2_IP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK2_Port1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CK2_Port1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK2_Port2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CK2_Port2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafePayIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafePayIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafePayPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "SafePayPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafePayLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafePayLog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafePayLimit1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SafePayLimit1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafePayLimit2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SafePayLimit2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BipProcessIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BipProcessIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BipProcessPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "BipProcessPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BipProcessPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BipProcessPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteAntirroboPago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAntirroboPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteAntirroboCambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAntirroboCambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BloquearTransfPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloquearTransfPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDeskIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDeskPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PayDeskPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDeskCertificado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskCertificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDeskPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashPhenixIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashPhenixIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashPhenixPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CashPhenixPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashPhenixPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashPhenixPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnVisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnVisorLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisorLin1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnVisorLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisorLin2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnSegundaPantalla", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnSegundaPantallaLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantallaLin1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnSegundaPantallaLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantallaLin2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImaCashDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImaCashDirectorio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriorizarCantidadFondoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorizarCantidadFondoCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadFondoCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "CantidadFondoCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProsegurIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProsegurUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProsegurPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_CajonAutomatico] SET [Terminal] = @Terminal, [Activo] = @Activo, ["& _ 
                "FP_Manual] = @FP_Manual, [Tipo] = @Tipo, [ModoCobro] = @ModoCobro, [PFN_Identifi"& _ 
                "cador] = @PFN_Identificador, [CK_PortB] = @CK_PortB, [CK_PortD] = @CK_PortD, [CK"& _ 
                "_PortH] = @CK_PortH, [CK_PortP] = @CK_PortP, [ConSeleccionPago] = @ConSeleccionP"& _ 
                "ago, [CashGuardPort] = @CashGuardPort, [CashGuardLogin] = @CashGuardLogin, [CashG"& _ 
                "uardPassword] = @CashGuardPassword, [Infinity_FCC_IP] = @Infinity_FCC_IP, [Infini"& _ 
                "ty_Events_IP] = @Infinity_Events_IP, [Infinity_Events_Port] = @Infinity_Events_P"& _ 
                "ort, [CashCubeIP] = @CashCubeIP, [CashCubePort] = @CashCubePort, [CConnectorIP] ="& _ 
                " @CConnectorIP, [CConnectorPort] = @CConnectorPort, [CConnectorPath] = @CConnecto"& _ 
                "rPath, [CK2_IP] = @CK2_IP, [CK2_Port1] = @CK2_Port1, [CK2_Port2] = @CK2_Port2, [S"& _ 
                "afePayIP] = @SafePayIP, [SafePayPort] = @SafePayPort, [SafePayLog] = @SafePayLog"& _ 
                ", [SafePayLimit1] = @SafePayLimit1, [SafePayLimit2] = @SafePayLimit2, [BipProcess"& _ 
                "IP] = @BipProcessIP, [BipProcessPort] = @BipProcessPort, [BipProcessPath] = @BipP"& _ 
                "rocessPath, [LimiteAntirroboPago] = @LimiteAntirroboPago, [LimiteAntirroboCambio]"& _ 
                " = @LimiteAntirroboCambio, [BloquearTransfPago] = @BloquearTransfPago, [PayDeskI"& _ 
                "P] = @PayDeskIP, [PayDeskPort] = @PayDeskPort, [PayDeskCertificado] = @PayDeskCe"& _ 
                "rtificado, [PayDeskPassword] = @PayDeskPassword, [CashPhenixIP] = @CashPhenixIP,"& _ 
                " [CashPhenixPort] = @CashPhenixPort, [CashPhenixPath] = @CashPhenixPath, [Mostrar"& _ 
                "EnVisor] = @MostrarEnVisor, [MostrarEnVisorLin1] = @MostrarEnVisorLin1, [MostrarE"& _ 
                "nVisorLin2] = @MostrarEnVisorLin2, [MostrarEnSegundaPantalla] = @MostrarEnSegunda"& _ 
                "Pantalla, [MostrarEnSegundaPantallaLin1] = @MostrarEnSegundaPantallaLin1, [Mostra"& _ 
                "rEnSegundaPantallaLin2] = @MostrarEnSegundaPantallaLin2, [ImaCashDirectorio] = @I"& _ 
                "maCashDirectorio, [PriorizarCantidadFondoCaja] = @PriorizarCantidadFondoCaja, [Ca"& _ 
                "ntidadFondoCaja] = @CantidadFondoCaja, [ProsegurIP] = @ProsegurIP, [ProsegurUser"& _ 
                "] = @ProsegurUser, [ProsegurPassword] = @ProsegurPassword WHERE (([Terminal] = @O"& _ 
                "riginal_Terminal) AND ([Activo] = @Original_Activo) AND ([FP_Manual] = @Original_"& _ 
                "FP_Manual) AND ([Tipo] = @Original_Tipo) AND ([ModoCobro] = @Original_ModoCobro)"& _ 
                " AND ([PFN_Identificador] = @Original_PFN_Identificador) AND ([CK_PortB] = @Origi"& _ 
                "nal_CK_PortB) AND ([CK_PortD] = @Original_CK_PortD) AND ([CK_PortH] = @Original_C"& _ 
                "K_PortH) AND ([CK_PortP] = @Original_CK_PortP) AND ([ConSeleccionPago] = @Origina"& _ 
                "l_ConSeleccionPago) AND ([CashGuardPort] = @Original_CashGuardPort) AND ([CashGua"& _ 
                "rdLogin] = @Original_CashGuardLogin) AND ([CashGuardPassword] = @Original_CashGua"& _ 
                "rdPassword) AND ([Infinity_FCC_IP] = @Original_Infinity_FCC_IP) AND ([Infinity_Ev"& _ 
                "ents_IP] = @Original_Infinity_Events_IP) AND ([Infinity_Events_Port] = @Original"& _ 
                "_Infinity_Events_Port) AND ([CashCubeIP] = @Original_CashCubeIP) AND ([CashCubePo"& _ 
                "rt] = @Original_CashCubePort) AND ([CConnectorIP] = @Original_CConnectorIP) AND ("& _ 
                "[CConnectorPort] = @Original_CConnectorPort) AND ([CConnectorPath] = @Original_CC"& _ 
                "onnectorPath) AND ([CK2_IP] = @Original_CK2_IP) AND ([CK2_Port1] = @Original_CK2_"& _ 
                "Port1) AND ([CK2_Port2] = @Original_CK2_Port2) AND ([SafePayIP] = @Original_SafeP"& _ 
                "ayIP) AND ([SafePayPort] = @Original_SafePayPort) AND ([SafePayLog] = @Original_S"& _ 
                "afePayLog) AND ([SafePayLimit1] = @Original_SafePayLimit1) AND ([SafePayLimit2] ="& _ 
                " @Original_SafePayLimit2) AND ([BipProcessIP] = @Original_BipProcessIP) AND ([Bip"& _ 
                "ProcessPort] = @Original_BipProcessPort) AND ([BipProcessPath] = @Original_BipPro"& _ 
                "cessPath) AND ([LimiteAntirroboPago] = @Original_LimiteAntirroboPago) AND ([Limit"& _ 
                "eAntirroboCambio] = @Original_LimiteAntirroboCambio) AND ([BloquearTransfPago] = "& _ 
                "@Original_BloquearTransfPago) AND ([PayDeskIP] = @Original_PayDeskIP) AND ([PayDe"& _ 
                "skPort] = @Original_PayDeskPort) AND ([PayDeskCertificado] = @Original_PayDeskCer"& _ 
                "tificado) AND ([PayDeskPassword] = @Original_PayDeskPassword) AND ([CashPhenixIP]"& _ 
                " = @Original_CashPhenixIP) AND ([CashPhenixPort] = @Original_CashPhenixPort) AND "& _ 
                "([CashPhenixPath] = @Original_CashPhenixPath) AND ([MostrarEnVisor] = @Original_M"& _ 
                "ostrarEnVisor) AND ([MostrarEnVisorLin1] = @Original_MostrarEnVisorLin1) AND ([Mo"& _ 
                "strarEnVisorLin2] = @Original_MostrarEnVisorLin2) AND ([MostrarEnSegundaPantalla]"& _ 
                " = @Original_MostrarEnSegundaPantalla) AND ([MostrarEnSegundaPantallaLin1] = @Ori"& _ 
                "ginal_MostrarEnSegundaPantallaLin1) AND ([MostrarEnSegundaPantallaLin2] = @Origin"& _ 
                "al_MostrarEnSegundaPantallaLin2) AND ([ImaCashDirectorio] = @Original_ImaCashDire"& _ 
                "ctorio) AND ([PriorizarCantidadFondoCaja] = @Original_PriorizarCantidadFondoCaja)"& _ 
                " AND ([CantidadFondoCaja] = @Original_CantidadFondoCaja) AND ([ProsegurIP] = @Ori"& _ 
                "ginal_ProsegurIP) AND ([ProsegurUser] = @Original_ProsegurUser) AND ([ProsegurPas"& _ 
                "sword] = @Original_ProsegurPassword));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Activo, FP_Manual,"& _ 
                " Tipo, ModoCobro, PFN_Identificador, CK_PortB, CK_PortD, CK_PortH, CK_PortP, Cons"& _ 
                "eleccionPago, CashGuardPort, CashGuardLogin, CashGuardPassword, Infinity_FCC_IP, "& _ 
                "Infinity_Events_IP, Infinity_Events_Port, CashCubeIP, CashCubePort, CConnectorIP,"& _ 
                " CConnectorPort, CConnectorPath, CK2_IP, CK2_Port1, CK2_Port2, SafePayIP, SafePay"& _ 
                "Port, SafePayLog, SafePayLimit1, SafePayLimit2, BipProcessIP, BipProcessPort, Bip"& _ 
                "ProcessPath, LimiteAntirroboPago, LimiteAntirroboCambio, BloquearTransfPago, PayD"& _ 
                "eskIP, PayDeskPort, PayDeskCertificado, PayDeskPassword, CashPhenixIP, CashPhenix"& _ 
                "Port, CashPhenixPath, MostrarEnVisor, MostrarEnVisorLin1, MostrarEnVisorLin2, Mos"& _ 
                "trarEnSegundaPantalla, MostrarEnSegundaPantallaLin1, MostrarEnSegundaPantallaLin"& _ 
                "2, ImaCashDirectorio, PriorizarCantidadFondoCaja, CantidadFondoCaja, ProsegurIP, "& _ 
                "ProsegurUser, ProsegurPassword FROM Config_CajonAutomatico WHERE (Terminal = @Ter"& _ 
                "minal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FP_Manual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FP_Manual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoCobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ModoCobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK_PortB", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK_PortD", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK_PortH", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK_PortP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConSeleccionPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConSeleccionPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashGuardPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CashGuardPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashGuardLogin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashGuardLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashGuardPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashGuardPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Infinity_FCC_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Infinity_FCC_IP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Infinity_Events_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Infinity_Events_IP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Infinity_Events_Port", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Infinity_Events_Port", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashCubeIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashCubeIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashCubePort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CashCubePort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CConnectorIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CConnectorIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CConnectorPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CConnectorPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CConnectorPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CConnectorPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK2_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CK2_IP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK2_Port1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CK2_Port1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CK2_Port2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CK2_Port2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafePayIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafePayIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafePayPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "SafePayPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafePayLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafePayLog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafePayLimit1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SafePayLimit1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SafePayLimit2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SafePayLimit2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BipProcessIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BipProcessIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BipProcessPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "BipProcessPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BipProcessPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BipProcessPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteAntirroboPago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAntirroboPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteAntirroboCambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAntirroboCambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BloquearTransfPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloquearTransfPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDeskIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDeskPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PayDeskPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDeskCertificado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskCertificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDeskPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashPhenixIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashPhenixIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashPhenixPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CashPhenixPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashPhenixPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashPhenixPath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnVisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnVisorLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisorLin1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnVisorLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisorLin2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnSegundaPantalla", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnSegundaPantallaLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantallaLin1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEnSegundaPantallaLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantallaLin2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImaCashDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImaCashDirectorio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriorizarCantidadFondoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorizarCantidadFondoCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CantidadFondoCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "CantidadFondoCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProsegurIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProsegurUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProsegurPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FP_Manual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FP_Manual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoCobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ModoCobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PFN_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PFN_Identificador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK_PortB", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK_PortD", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK_PortH", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK_PortP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CK_PortP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConSeleccionPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConSeleccionPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashGuardPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CashGuardPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashGuardLogin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashGuardLogin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashGuardPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashGuardPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Infinity_FCC_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Infinity_FCC_IP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Infinity_Events_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Infinity_Events_IP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Infinity_Events_Port", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Infinity_Events_Port", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashCubeIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashCubeIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashCubePort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CashCubePort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CConnectorIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CConnectorIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CConnectorPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CConnectorPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CConnectorPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CConnectorPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK2_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CK2_IP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK2_Port1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CK2_Port1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CK2_Port2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CK2_Port2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafePayIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafePayIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafePayPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "SafePayPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafePayLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SafePayLog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafePayLimit1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SafePayLimit1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SafePayLimit2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "SafePayLimit2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BipProcessIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BipProcessIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BipProcessPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "BipProcessPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BipProcessPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BipProcessPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LimiteAntirroboPago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAntirroboPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LimiteAntirroboCambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAntirroboCambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BloquearTransfPago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloquearTransfPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PayDeskIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PayDeskPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PayDeskPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PayDeskCertificado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskCertificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PayDeskPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDeskPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashPhenixIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashPhenixIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashPhenixPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CashPhenixPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashPhenixPath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashPhenixPath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnVisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnVisorLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisorLin1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnVisorLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnVisorLin2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnSegundaPantalla", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnSegundaPantallaLin1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantallaLin1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEnSegundaPantallaLin2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEnSegundaPantallaLin2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImaCashDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImaCashDirectorio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PriorizarCantidadFondoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PriorizarCantidadFondoCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CantidadFondoCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "CantidadFondoCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProsegurIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProsegurUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProsegurPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProsegurPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Activo, FP_Manual, Tipo, ModoCobro, PFN_Identificador, C"& _ 
                "K_PortB, CK_PortD, CK_PortH, CK_PortP, ConSeleccionPago, CashGuardPort, CashGuard"& _ 
                "Login, CashGuardPassword, Infinity_FCC_IP, Infinity_Events_IP, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " Infinity_Events_Port, CashCubeIP, CashCubePort, CConnectorIP, CConnectorPort, CC"& _ 
                "onnectorPath, CK2_IP, CK2_Port1, CK2_Port2, SafePayIP, SafePayPort, SafePayLog, "& _ 
                "SafePayLimit1, SafePayLimit2, BipProcessIP, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " BipProcessPort, BipProcessPath, LimiteAntirroboPago, LimiteAntirroboCambio, Bloq"& _ 
                "uearTransfPago, PayDeskIP, PayDeskPort, PayDeskCertificado, PayDeskPassword, Cash"& _ 
                "PhenixIP, CashPhenixPort, CashPhenixPath, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " MostrarEnVisor, MostrarEnVisorLin1, MostrarEnVisorLin2, MostrarEnSegundaPantalla"& _ 
                ", MostrarEnSegundaPantallaLin1, MostrarEnSegundaPantallaLin2, ImaCashDirectorio, "& _ 
                "PriorizarCantidadFondoCaja, CantidadFondoCaja, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " ProsegurIP, ProsegurUser, ProsegurPassword"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            C"& _ 
                "onfig_CajonAutomatico"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigCajonAutomatico.Config_CajonAutomaticoDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigCajonAutomatico.Config_CajonAutomaticoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigCajonAutomatico.Config_CajonAutomaticoDataTable = New DsConfigCajonAutomatico.Config_CajonAutomaticoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigCajonAutomatico.Config_CajonAutomaticoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigCajonAutomatico) As Integer
            Return Me.Adapter.Update(dataSet, "Config_CajonAutomatico")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Activo As Boolean, ByVal Original_FP_Manual As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_ModoCobro As Decimal, ByVal Original_PFN_Identificador As String, ByVal Original_CK_PortB As Decimal, ByVal Original_CK_PortD As Decimal, ByVal Original_CK_PortH As Decimal, ByVal Original_CK_PortP As Decimal, ByVal Original_ConSeleccionPago As Boolean, ByVal Original_CashGuardPort As Decimal, ByVal Original_CashGuardLogin As String, ByVal Original_CashGuardPassword As String, ByVal Original_Infinity_FCC_IP As String, ByVal Original_Infinity_Events_IP As String, ByVal Original_Infinity_Events_Port As Decimal, ByVal Original_CashCubeIP As String, ByVal Original_CashCubePort As Decimal, ByVal Original_CConnectorIP As String, ByVal Original_CConnectorPort As Decimal, ByVal Original_CConnectorPath As String, ByVal Original_CK2_IP As String, ByVal Original_CK2_Port1 As Decimal, ByVal Original_CK2_Port2 As Decimal, ByVal Original_SafePayIP As String, ByVal Original_SafePayPort As Decimal, ByVal Original_SafePayLog As Boolean, ByVal Original_SafePayLimit1 As Decimal, ByVal Original_SafePayLimit2 As Decimal, ByVal Original_BipProcessIP As String, ByVal Original_BipProcessPort As Decimal, ByVal Original_BipProcessPath As String, ByVal Original_LimiteAntirroboPago As Decimal, ByVal Original_LimiteAntirroboCambio As Decimal, ByVal Original_BloquearTransfPago As Boolean, ByVal Original_PayDeskIP As String, ByVal Original_PayDeskPort As Decimal, ByVal Original_PayDeskCertificado As String, ByVal Original_PayDeskPassword As String, ByVal Original_CashPhenixIP As String, ByVal Original_CashPhenixPort As Decimal, ByVal Original_CashPhenixPath As String, ByVal Original_MostrarEnVisor As Boolean, ByVal Original_MostrarEnVisorLin1 As String, ByVal Original_MostrarEnVisorLin2 As String, ByVal Original_MostrarEnSegundaPantalla As Boolean, ByVal Original_MostrarEnSegundaPantallaLin1 As String, ByVal Original_MostrarEnSegundaPantallaLin2 As String, ByVal Original_ImaCashDirectorio As String, ByVal Original_PriorizarCantidadFondoCaja As Boolean, ByVal Original_CantidadFondoCaja As Decimal, ByVal Original_ProsegurIP As String, ByVal Original_ProsegurUser As String, ByVal Original_ProsegurPassword As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_FP_Manual,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ModoCobro,Decimal)
            If (Original_PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PFN_Identificador")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_PFN_Identificador,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CK_PortB,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CK_PortD,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CK_PortH,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_CK_PortP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ConSeleccionPago,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_CashGuardPort,Decimal)
            If (Original_CashGuardLogin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CashGuardLogin")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CashGuardLogin,String)
            End If
            If (Original_CashGuardPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CashGuardPassword")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_CashGuardPassword,String)
            End If
            If (Original_Infinity_FCC_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Infinity_FCC_IP")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Infinity_FCC_IP,String)
            End If
            If (Original_Infinity_Events_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Infinity_Events_IP")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Infinity_Events_IP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Infinity_Events_Port,Decimal)
            If (Original_CashCubeIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CashCubeIP")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_CashCubeIP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_CashCubePort,Decimal)
            If (Original_CConnectorIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CConnectorIP")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_CConnectorIP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_CConnectorPort,Decimal)
            If (Original_CConnectorPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CConnectorPath")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_CConnectorPath,String)
            End If
            If (Original_CK2_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CK2_IP")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_CK2_IP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_CK2_Port1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_CK2_Port2,Decimal)
            If (Original_SafePayIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SafePayIP")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_SafePayIP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_SafePayPort,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_SafePayLog,Boolean)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_SafePayLimit1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_SafePayLimit2,Decimal)
            If (Original_BipProcessIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BipProcessIP")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_BipProcessIP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_BipProcessPort,Decimal)
            If (Original_BipProcessPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BipProcessPath")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_BipProcessPath,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_LimiteAntirroboPago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_LimiteAntirroboCambio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_BloquearTransfPago,Boolean)
            If (Original_PayDeskIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PayDeskIP")
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_PayDeskIP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_PayDeskPort,Decimal)
            If (Original_PayDeskCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PayDeskCertificado")
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_PayDeskCertificado,String)
            End If
            If (Original_PayDeskPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PayDeskPassword")
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_PayDeskPassword,String)
            End If
            If (Original_CashPhenixIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CashPhenixIP")
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_CashPhenixIP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_CashPhenixPort,Decimal)
            If (Original_CashPhenixPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CashPhenixPath")
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_CashPhenixPath,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_MostrarEnVisor,Boolean)
            If (Original_MostrarEnVisorLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MostrarEnVisorLin1")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_MostrarEnVisorLin1,String)
            End If
            If (Original_MostrarEnVisorLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MostrarEnVisorLin2")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_MostrarEnVisorLin2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_MostrarEnSegundaPantalla,Boolean)
            If (Original_MostrarEnSegundaPantallaLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MostrarEnSegundaPantallaLin1")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_MostrarEnSegundaPantallaLin1,String)
            End If
            If (Original_MostrarEnSegundaPantallaLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MostrarEnSegundaPantallaLin2")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_MostrarEnSegundaPantallaLin2,String)
            End If
            If (Original_ImaCashDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ImaCashDirectorio")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_ImaCashDirectorio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_PriorizarCantidadFondoCaja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_CantidadFondoCaja,Decimal)
            If (Original_ProsegurIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProsegurIP")
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_ProsegurIP,String)
            End If
            If (Original_ProsegurUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProsegurUser")
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_ProsegurUser,String)
            End If
            If (Original_ProsegurPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProsegurPassword")
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_ProsegurPassword,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Activo As Boolean, ByVal FP_Manual As Decimal, ByVal Tipo As Decimal, ByVal ModoCobro As Decimal, ByVal PFN_Identificador As String, ByVal CK_PortB As Decimal, ByVal CK_PortD As Decimal, ByVal CK_PortH As Decimal, ByVal CK_PortP As Decimal, ByVal ConSeleccionPago As Boolean, ByVal CashGuardPort As Decimal, ByVal CashGuardLogin As String, ByVal CashGuardPassword As String, ByVal Infinity_FCC_IP As String, ByVal Infinity_Events_IP As String, ByVal Infinity_Events_Port As Decimal, ByVal CashCubeIP As String, ByVal CashCubePort As Decimal, ByVal CConnectorIP As String, ByVal CConnectorPort As Decimal, ByVal CConnectorPath As String, ByVal CK2_IP As String, ByVal CK2_Port1 As Decimal, ByVal CK2_Port2 As Decimal, ByVal SafePayIP As String, ByVal SafePayPort As Decimal, ByVal SafePayLog As Boolean, ByVal SafePayLimit1 As Decimal, ByVal SafePayLimit2 As Decimal, ByVal BipProcessIP As String, ByVal BipProcessPort As Decimal, ByVal BipProcessPath As String, ByVal LimiteAntirroboPago As Decimal, ByVal LimiteAntirroboCambio As Decimal, ByVal BloquearTransfPago As Boolean, ByVal PayDeskIP As String, ByVal PayDeskPort As Decimal, ByVal PayDeskCertificado As String, ByVal PayDeskPassword As String, ByVal CashPhenixIP As String, ByVal CashPhenixPort As Decimal, ByVal CashPhenixPath As String, ByVal MostrarEnVisor As Boolean, ByVal MostrarEnVisorLin1 As String, ByVal MostrarEnVisorLin2 As String, ByVal MostrarEnSegundaPantalla As Boolean, ByVal MostrarEnSegundaPantallaLin1 As String, ByVal MostrarEnSegundaPantallaLin2 As String, ByVal ImaCashDirectorio As String, ByVal PriorizarCantidadFondoCaja As Boolean, ByVal CantidadFondoCaja As Decimal, ByVal ProsegurIP As String, ByVal ProsegurUser As String, ByVal ProsegurPassword As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(FP_Manual,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(ModoCobro,Decimal)
            If (PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PFN_Identificador")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PFN_Identificador,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(CK_PortB,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(CK_PortD,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(CK_PortH,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(CK_PortP,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(ConSeleccionPago,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(CashGuardPort,Decimal)
            If (CashGuardLogin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CashGuardLogin")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CashGuardLogin,String)
            End If
            If (CashGuardPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CashGuardPassword")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(CashGuardPassword,String)
            End If
            If (Infinity_FCC_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Infinity_FCC_IP")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Infinity_FCC_IP,String)
            End If
            If (Infinity_Events_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Infinity_Events_IP")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Infinity_Events_IP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Infinity_Events_Port,Decimal)
            If (CashCubeIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CashCubeIP")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CashCubeIP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(CashCubePort,Decimal)
            If (CConnectorIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CConnectorIP")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CConnectorIP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(CConnectorPort,Decimal)
            If (CConnectorPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CConnectorPath")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(CConnectorPath,String)
            End If
            If (CK2_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CK2_IP")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CK2_IP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(CK2_Port1,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(CK2_Port2,Decimal)
            If (SafePayIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SafePayIP")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SafePayIP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(SafePayPort,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(SafePayLog,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(SafePayLimit1,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(SafePayLimit2,Decimal)
            If (BipProcessIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BipProcessIP")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(BipProcessIP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(BipProcessPort,Decimal)
            If (BipProcessPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BipProcessPath")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(BipProcessPath,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(LimiteAntirroboPago,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(LimiteAntirroboCambio,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(BloquearTransfPago,Boolean)
            If (PayDeskIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PayDeskIP")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PayDeskIP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(PayDeskPort,Decimal)
            If (PayDeskCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PayDeskCertificado")
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PayDeskCertificado,String)
            End If
            If (PayDeskPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PayDeskPassword")
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(PayDeskPassword,String)
            End If
            If (CashPhenixIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CashPhenixIP")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(CashPhenixIP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(CashPhenixPort,Decimal)
            If (CashPhenixPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CashPhenixPath")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(CashPhenixPath,String)
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(MostrarEnVisor,Boolean)
            If (MostrarEnVisorLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MostrarEnVisorLin1")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(MostrarEnVisorLin1,String)
            End If
            If (MostrarEnVisorLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MostrarEnVisorLin2")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(MostrarEnVisorLin2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(MostrarEnSegundaPantalla,Boolean)
            If (MostrarEnSegundaPantallaLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MostrarEnSegundaPantallaLin1")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(MostrarEnSegundaPantallaLin1,String)
            End If
            If (MostrarEnSegundaPantallaLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MostrarEnSegundaPantallaLin2")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(MostrarEnSegundaPantallaLin2,String)
            End If
            If (ImaCashDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ImaCashDirectorio")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(ImaCashDirectorio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(PriorizarCantidadFondoCaja,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(CantidadFondoCaja,Decimal)
            If (ProsegurIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProsegurIP")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ProsegurIP,String)
            End If
            If (ProsegurUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProsegurUser")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ProsegurUser,String)
            End If
            If (ProsegurPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProsegurPassword")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(ProsegurPassword,String)
            End If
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Activo As Boolean, ByVal FP_Manual As Decimal, ByVal Tipo As Decimal, ByVal ModoCobro As Decimal, ByVal PFN_Identificador As String, ByVal CK_PortB As Decimal, ByVal CK_PortD As Decimal, ByVal CK_PortH As Decimal, ByVal CK_PortP As Decimal, ByVal ConSeleccionPago As Boolean, ByVal CashGuardPort As Decimal, ByVal CashGuardLogin As String, ByVal CashGuardPassword As String, ByVal Infinity_FCC_IP As String, ByVal Infinity_Events_IP As String, ByVal Infinity_Events_Port As Decimal, ByVal CashCubeIP As String, ByVal CashCubePort As Decimal, ByVal CConnectorIP As String, ByVal CConnectorPort As Decimal, ByVal CConnectorPath As String, ByVal CK2_IP As String, ByVal CK2_Port1 As Decimal, ByVal CK2_Port2 As Decimal, ByVal SafePayIP As String, ByVal SafePayPort As Decimal, ByVal SafePayLog As Boolean, ByVal SafePayLimit1 As Decimal, ByVal SafePayLimit2 As Decimal, ByVal BipProcessIP As String, ByVal BipProcessPort As Decimal, ByVal BipProcessPath As String, ByVal LimiteAntirroboPago As Decimal, ByVal LimiteAntirroboCambio As Decimal, ByVal BloquearTransfPago As Boolean, ByVal PayDeskIP As String, ByVal PayDeskPort As Decimal, ByVal PayDeskCertificado As String, ByVal PayDeskPassword As String, ByVal CashPhenixIP As String, ByVal CashPhenixPort As Decimal, ByVal CashPhenixPath As String, ByVal MostrarEnVisor As Boolean, ByVal MostrarEnVisorLin1 As String, ByVal MostrarEnVisorLin2 As String, ByVal MostrarEnSegundaPantalla As Boolean, ByVal MostrarEnSegundaPantallaLin1 As String, ByVal MostrarEnSegundaPantallaLin2 As String, ByVal ImaCashDirectorio As String, ByVal PriorizarCantidadFondoCaja As Boolean, ByVal CantidadFondoCaja As Decimal, ByVal ProsegurIP As String, ByVal ProsegurUser As String, ByVal ProsegurPassword As String, ByVal Original_Terminal As Decimal, ByVal Original_Activo As Boolean, ByVal Original_FP_Manual As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_ModoCobro As Decimal, ByVal Original_PFN_Identificador As String, ByVal Original_CK_PortB As Decimal, ByVal Original_CK_PortD As Decimal, ByVal Original_CK_PortH As Decimal, ByVal Original_CK_PortP As Decimal, ByVal Original_ConSeleccionPago As Boolean, ByVal Original_CashGuardPort As Decimal, ByVal Original_CashGuardLogin As String, ByVal Original_CashGuardPassword As String, ByVal Original_Infinity_FCC_IP As String, ByVal Original_Infinity_Events_IP As String, ByVal Original_Infinity_Events_Port As Decimal, ByVal Original_CashCubeIP As String, ByVal Original_CashCubePort As Decimal, ByVal Original_CConnectorIP As String, ByVal Original_CConnectorPort As Decimal, ByVal Original_CConnectorPath As String, ByVal Original_CK2_IP As String, ByVal Original_CK2_Port1 As Decimal, ByVal Original_CK2_Port2 As Decimal, ByVal Original_SafePayIP As String, ByVal Original_SafePayPort As Decimal, ByVal Original_SafePayLog As Boolean, ByVal Original_SafePayLimit1 As Decimal, ByVal Original_SafePayLimit2 As Decimal, ByVal Original_BipProcessIP As String, ByVal Original_BipProcessPort As Decimal, ByVal Original_BipProcessPath As String, ByVal Original_LimiteAntirroboPago As Decimal, ByVal Original_LimiteAntirroboCambio As Decimal, ByVal Original_BloquearTransfPago As Boolean, ByVal Original_PayDeskIP As String, ByVal Original_PayDeskPort As Decimal, ByVal Original_PayDeskCertificado As String, ByVal Original_PayDeskPassword As String, ByVal Original_CashPhenixIP As String, ByVal Original_CashPhenixPort As Decimal, ByVal Original_CashPhenixPath As String, ByVal Original_MostrarEnVisor As Boolean, ByVal Original_MostrarEnVisorLin1 As String, ByVal Original_MostrarEnVisorLin2 As String, ByVal Original_MostrarEnSegundaPantalla As Boolean, ByVal Original_MostrarEnSegundaPantallaLin1 As String, ByVal Original_MostrarEnSegundaPantallaLin2 As String, ByVal Original_ImaCashDirectorio As String, ByVal Original_PriorizarCantidadFondoCaja As Boolean, ByVal Original_CantidadFondoCaja As Decimal, ByVal Original_ProsegurIP As String, ByVal Original_ProsegurUser As String, ByVal Original_ProsegurPassword As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(FP_Manual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ModoCobro,Decimal)
            If (PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PFN_Identificador")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PFN_Identificador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CK_PortB,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CK_PortD,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CK_PortH,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CK_PortP,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ConSeleccionPago,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CashGuardPort,Decimal)
            If (CashGuardLogin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CashGuardLogin")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CashGuardLogin,String)
            End If
            If (CashGuardPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CashGuardPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CashGuardPassword,String)
            End If
            If (Infinity_FCC_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Infinity_FCC_IP")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Infinity_FCC_IP,String)
            End If
            If (Infinity_Events_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Infinity_Events_IP")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Infinity_Events_IP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Infinity_Events_Port,Decimal)
            If (CashCubeIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CashCubeIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CashCubeIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CashCubePort,Decimal)
            If (CConnectorIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CConnectorIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CConnectorIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CConnectorPort,Decimal)
            If (CConnectorPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CConnectorPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(CConnectorPath,String)
            End If
            If (CK2_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CK2_IP")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CK2_IP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CK2_Port1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CK2_Port2,Decimal)
            If (SafePayIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SafePayIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(SafePayIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(SafePayPort,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(SafePayLog,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(SafePayLimit1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(SafePayLimit2,Decimal)
            If (BipProcessIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BipProcessIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(BipProcessIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(BipProcessPort,Decimal)
            If (BipProcessPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BipProcessPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(BipProcessPath,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(LimiteAntirroboPago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(LimiteAntirroboCambio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(BloquearTransfPago,Boolean)
            If (PayDeskIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PayDeskIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PayDeskIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PayDeskPort,Decimal)
            If (PayDeskCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PayDeskCertificado")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(PayDeskCertificado,String)
            End If
            If (PayDeskPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PayDeskPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(PayDeskPassword,String)
            End If
            If (CashPhenixIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CashPhenixIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(CashPhenixIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(CashPhenixPort,Decimal)
            If (CashPhenixPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CashPhenixPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(CashPhenixPath,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(MostrarEnVisor,Boolean)
            If (MostrarEnVisorLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MostrarEnVisorLin1")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(MostrarEnVisorLin1,String)
            End If
            If (MostrarEnVisorLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MostrarEnVisorLin2")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(MostrarEnVisorLin2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(MostrarEnSegundaPantalla,Boolean)
            If (MostrarEnSegundaPantallaLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MostrarEnSegundaPantallaLin1")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(MostrarEnSegundaPantallaLin1,String)
            End If
            If (MostrarEnSegundaPantallaLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MostrarEnSegundaPantallaLin2")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(MostrarEnSegundaPantallaLin2,String)
            End If
            If (ImaCashDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ImaCashDirectorio")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(ImaCashDirectorio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(PriorizarCantidadFondoCaja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(CantidadFondoCaja,Decimal)
            If (ProsegurIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProsegurIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ProsegurIP,String)
            End If
            If (ProsegurUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProsegurUser")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(ProsegurUser,String)
            End If
            If (ProsegurPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ProsegurPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(ProsegurPassword,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_FP_Manual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_ModoCobro,Decimal)
            If (Original_PFN_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PFN_Identificador")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_PFN_Identificador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_CK_PortB,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_CK_PortD,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_CK_PortH,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_CK_PortP,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_ConSeleccionPago,Boolean)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_CashGuardPort,Decimal)
            If (Original_CashGuardLogin Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CashGuardLogin")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_CashGuardLogin,String)
            End If
            If (Original_CashGuardPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CashGuardPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_CashGuardPassword,String)
            End If
            If (Original_Infinity_FCC_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Infinity_FCC_IP")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Infinity_FCC_IP,String)
            End If
            If (Original_Infinity_Events_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Infinity_Events_IP")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Infinity_Events_IP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Infinity_Events_Port,Decimal)
            If (Original_CashCubeIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CashCubeIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_CashCubeIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_CashCubePort,Decimal)
            If (Original_CConnectorIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CConnectorIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_CConnectorIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_CConnectorPort,Decimal)
            If (Original_CConnectorPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CConnectorPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_CConnectorPath,String)
            End If
            If (Original_CK2_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CK2_IP")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_CK2_IP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_CK2_Port1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_CK2_Port2,Decimal)
            If (Original_SafePayIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SafePayIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_SafePayIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_SafePayPort,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_SafePayLog,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_SafePayLimit1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_SafePayLimit2,Decimal)
            If (Original_BipProcessIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BipProcessIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_BipProcessIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_BipProcessPort,Decimal)
            If (Original_BipProcessPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BipProcessPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_BipProcessPath,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_LimiteAntirroboPago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_LimiteAntirroboCambio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_BloquearTransfPago,Boolean)
            If (Original_PayDeskIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PayDeskIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_PayDeskIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_PayDeskPort,Decimal)
            If (Original_PayDeskCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PayDeskCertificado")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_PayDeskCertificado,String)
            End If
            If (Original_PayDeskPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PayDeskPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_PayDeskPassword,String)
            End If
            If (Original_CashPhenixIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CashPhenixIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_CashPhenixIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_CashPhenixPort,Decimal)
            If (Original_CashPhenixPath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CashPhenixPath")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_CashPhenixPath,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_MostrarEnVisor,Boolean)
            If (Original_MostrarEnVisorLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MostrarEnVisorLin1")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_MostrarEnVisorLin1,String)
            End If
            If (Original_MostrarEnVisorLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MostrarEnVisorLin2")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_MostrarEnVisorLin2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_MostrarEnSegundaPantalla,Boolean)
            If (Original_MostrarEnSegundaPantallaLin1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MostrarEnSegundaPantallaLin1")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_MostrarEnSegundaPantallaLin1,String)
            End If
            If (Original_MostrarEnSegundaPantallaLin2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MostrarEnSegundaPantallaLin2")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_MostrarEnSegundaPantallaLin2,String)
            End If
            If (Original_ImaCashDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ImaCashDirectorio")
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_ImaCashDirectorio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_PriorizarCantidadFondoCaja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_CantidadFondoCaja,Decimal)
            If (Original_ProsegurIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProsegurIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_ProsegurIP,String)
            End If
            If (Original_ProsegurUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProsegurUser")
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_ProsegurUser,String)
            End If
            If (Original_ProsegurPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ProsegurPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_ProsegurPassword,String)
            End If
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
        Public Overloads Overridable Function Update(ByVal Activo As Boolean, ByVal FP_Manual As Decimal, ByVal Tipo As Decimal, ByVal ModoCobro As Decimal, ByVal PFN_Identificador As String, ByVal CK_PortB As Decimal, ByVal CK_PortD As Decimal, ByVal CK_PortH As Decimal, ByVal CK_PortP As Decimal, ByVal ConSeleccionPago As Boolean, ByVal CashGuardPort As Decimal, ByVal CashGuardLogin As String, ByVal CashGuardPassword As String, ByVal Infinity_FCC_IP As String, ByVal Infinity_Events_IP As String, ByVal Infinity_Events_Port As Decimal, ByVal CashCubeIP As String, ByVal CashCubePort As Decimal, ByVal CConnectorIP As String, ByVal CConnectorPort As Decimal, ByVal CConnectorPath As String, ByVal CK2_IP As String, ByVal CK2_Port1 As Decimal, ByVal CK2_Port2 As Decimal, ByVal SafePayIP As String, ByVal SafePayPort As Decimal, ByVal SafePayLog As Boolean, ByVal SafePayLimit1 As Decimal, ByVal SafePayLimit2 As Decimal, ByVal BipProcessIP As String, ByVal BipProcessPort As Decimal, ByVal BipProcessPath As String, ByVal LimiteAntirroboPago As Decimal, ByVal LimiteAntirroboCambio As Decimal, ByVal BloquearTransfPago As Boolean, ByVal PayDeskIP As String, ByVal PayDeskPort As Decimal, ByVal PayDeskCertificado As String, ByVal PayDeskPassword As String, ByVal CashPhenixIP As String, ByVal CashPhenixPort As Decimal, ByVal CashPhenixPath As String, ByVal MostrarEnVisor As Boolean, ByVal MostrarEnVisorLin1 As String, ByVal MostrarEnVisorLin2 As String, ByVal MostrarEnSegundaPantalla As Boolean, ByVal MostrarEnSegundaPantallaLin1 As String, ByVal MostrarEnSegundaPantallaLin2 As String, ByVal ImaCashDirectorio As String, ByVal PriorizarCantidadFondoCaja As Boolean, ByVal CantidadFondoCaja As Decimal, ByVal ProsegurIP As String, ByVal ProsegurUser As String, ByVal ProsegurPassword As String, ByVal Original_Terminal As Decimal, ByVal Original_Activo As Boolean, ByVal Original_FP_Manual As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_ModoCobro As Decimal, ByVal Original_PFN_Identificador As String, ByVal Original_CK_PortB As Decimal, ByVal Original_CK_PortD As Decimal, ByVal Original_CK_PortH As Decimal, ByVal Original_CK_PortP As Decimal, ByVal Original_ConSeleccionPago As Boolean, ByVal Original_CashGuardPort As Decimal, ByVal Original_CashGuardLogin As String, ByVal Original_CashGuardPassword As String, ByVal Original_Infinity_FCC_IP As String, ByVal Original_Infinity_Events_IP As String, ByVal Original_Infinity_Events_Port As Decimal, ByVal Original_CashCubeIP As String, ByVal Original_CashCubePort As Decimal, ByVal Original_CConnectorIP As String, ByVal Original_CConnectorPort As Decimal, ByVal Original_CConnectorPath As String, ByVal Original_CK2_IP As String, ByVal Original_CK2_Port1 As Decimal, ByVal Original_CK2_Port2 As Decimal, ByVal Original_SafePayIP As String, ByVal Original_SafePayPort As Decimal, ByVal Original_SafePayLog As Boolean, ByVal Original_SafePayLimit1 As Decimal, ByVal Original_SafePayLimit2 As Decimal, ByVal Original_BipProcessIP As String, ByVal Original_BipProcessPort As Decimal, ByVal Original_BipProcessPath As String, ByVal Original_LimiteAntirroboPago As Decimal, ByVal Original_LimiteAntirroboCambio As Decimal, ByVal Original_BloquearTransfPago As Boolean, ByVal Original_PayDeskIP As String, ByVal Original_PayDeskPort As Decimal, ByVal Original_PayDeskCertificado As String, ByVal Original_PayDeskPassword As String, ByVal Original_CashPhenixIP As String, ByVal Original_CashPhenixPort As Decimal, ByVal Original_CashPhenixPath As String, ByVal Original_MostrarEnVisor As Boolean, ByVal Original_MostrarEnVisorLin1 As String, ByVal Original_MostrarEnVisorLin2 As String, ByVal Original_MostrarEnSegundaPantalla As Boolean, ByVal Original_MostrarEnSegundaPantallaLin1 As String, ByVal Original_MostrarEnSegundaPantallaLin2 As String, ByVal Original_ImaCashDirectorio As String, ByVal Original_PriorizarCantidadFondoCaja As Boolean, ByVal Original_CantidadFondoCaja As Decimal, ByVal Original_ProsegurIP As String, ByVal Original_ProsegurUser As String, ByVal Original_ProsegurPassword As String) As Integer
            Return Me.Update(Original_Terminal, Activo, FP_Manual, Tipo, ModoCobro, PFN_Identificador, CK_PortB, CK_PortD, CK_PortH, CK_PortP, ConSeleccionPago, CashGuardPort, CashGuardLogin, CashGuardPassword, Infinity_FCC_IP, Infinity_Events_IP, Infinity_Events_Port, CashCubeIP, CashCubePort, CConnectorIP, CConnectorPort, CConnectorPath, CK2_IP, CK2_Port1, CK2_Port2, SafePayIP, SafePayPort, SafePayLog, SafePayLimit1, SafePayLimit2, BipProcessIP, BipProcessPort, BipProcessPath, LimiteAntirroboPago, LimiteAntirroboCambio, BloquearTransfPago, PayDeskIP, PayDeskPort, PayDeskCertificado, PayDeskPassword, CashPhenixIP, CashPhenixPort, CashPhenixPath, MostrarEnVisor, MostrarEnVisorLin1, MostrarEnVisorLin2, MostrarEnSegundaPantalla, MostrarEnSegundaPantallaLin1, MostrarEnSegundaPantallaLin2, ImaCashDirectorio, PriorizarCantidadFondoCaja, CantidadFondoCaja, ProsegurIP, ProsegurUser, ProsegurPassword, Original_Terminal, Original_Activo, Original_FP_Manual, Original_Tipo, Original_ModoCobro, Original_PFN_Identificador, Original_CK_PortB, Original_CK_PortD, Original_CK_PortH, Original_CK_PortP, Original_ConSeleccionPago, Original_CashGuardPort, Original_CashGuardLogin, Original_CashGuardPassword, Original_Infinity_FCC_IP, Original_Infinity_Events_IP, Original_Infinity_Events_Port, Original_CashCubeIP, Original_CashCubePort, Original_CConnectorIP, Original_CConnectorPort, Original_CConnectorPath, Original_CK2_IP, Original_CK2_Port1, Original_CK2_Port2, Original_SafePayIP, Original_SafePayPort, Original_SafePayLog, Original_SafePayLimit1, Original_SafePayLimit2, Original_BipProcessIP, Original_BipProcessPort, Original_BipProcessPath, Original_LimiteAntirroboPago, Original_LimiteAntirroboCambio, Original_BloquearTransfPago, Original_PayDeskIP, Original_PayDeskPort, Original_PayDeskCertificado, Original_PayDeskPassword, Original_CashPhenixIP, Original_CashPhenixPort, Original_CashPhenixPath, Original_MostrarEnVisor, Original_MostrarEnVisorLin1, Original_MostrarEnVisorLin2, Original_MostrarEnSegundaPantalla, Original_MostrarEnSegundaPantallaLin1, Original_MostrarEnSegundaPantallaLin2, Original_ImaCashDirectorio, Original_PriorizarCantidadFondoCaja, Original_CantidadFondoCaja, Original_ProsegurIP, Original_ProsegurUser, Original_ProsegurPassword)
        End Function
    End Class
    
End Namespace
