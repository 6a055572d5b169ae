Namespace DsConectividadConfiguracionTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class MedioDeConexionTableAdapter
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
            tableMapping.DataSetTable = "MedioDeConexion"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Mail_RecepcionServidor", "Mail_RecepcionServidor")
            tableMapping.ColumnMappings.Add("Mail_RecepcionTipoSeguridad", "Mail_RecepcionTipoSeguridad")
            tableMapping.ColumnMappings.Add("Mail_RecepcionPuerto", "Mail_RecepcionPuerto")
            tableMapping.ColumnMappings.Add("Mail_RecepcionUsuario", "Mail_RecepcionUsuario")
            tableMapping.ColumnMappings.Add("Mail_RecepcionPassword", "Mail_RecepcionPassword")
            tableMapping.ColumnMappings.Add("Mail_EnvioServidor", "Mail_EnvioServidor")
            tableMapping.ColumnMappings.Add("Mail_EnvioTipoSeguridad", "Mail_EnvioTipoSeguridad")
            tableMapping.ColumnMappings.Add("Mail_EnvioPuerto", "Mail_EnvioPuerto")
            tableMapping.ColumnMappings.Add("Mail_EnvioUsuario", "Mail_EnvioUsuario")
            tableMapping.ColumnMappings.Add("Mail_EnvioPassword", "Mail_EnvioPassword")
            tableMapping.ColumnMappings.Add("Mail_EnvioEmailDeEnvio", "Mail_EnvioEmailDeEnvio")
            tableMapping.ColumnMappings.Add("Mail_EnvioSinAutenticacion", "Mail_EnvioSinAutenticacion")
            tableMapping.ColumnMappings.Add("FTP_Servidor", "FTP_Servidor")
            tableMapping.ColumnMappings.Add("FTP_Usuario", "FTP_Usuario")
            tableMapping.ColumnMappings.Add("FTP_Password", "FTP_Password")
            tableMapping.ColumnMappings.Add("FTP_RecepcionDirectorio", "FTP_RecepcionDirectorio")
            tableMapping.ColumnMappings.Add("Disco_RecepcionDirectorio", "Disco_RecepcionDirectorio")
            tableMapping.ColumnMappings.Add("Conexion_Directa_IP", "Conexion_Directa_IP")
            tableMapping.ColumnMappings.Add("ConexDirecta_OpcionesAvanzadas", "ConexDirecta_OpcionesAvanzadas")
            tableMapping.ColumnMappings.Add("ConexDirecta_AvPuerto", "ConexDirecta_AvPuerto")
            tableMapping.ColumnMappings.Add("ConexDirecta_AvInstancia", "ConexDirecta_AvInstancia")
            tableMapping.ColumnMappings.Add("ConexDirecta_AvUsuario", "ConexDirecta_AvUsuario")
            tableMapping.ColumnMappings.Add("ConexDirecta_AvPassword", "ConexDirecta_AvPassword")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[MedioDeConexion] WHERE (([Codigo] = @Original_Codigo) AND ([De"& _ 
                "scripcion] = @Original_Descripcion) AND ([Tipo] = @Original_Tipo) AND ([Mail_Rec"& _ 
                "epcionServidor] = @Original_Mail_RecepcionServidor) AND ([Mail_RecepcionTipoSegu"& _ 
                "ridad] = @Original_Mail_RecepcionTipoSeguridad) AND ([Mail_RecepcionPuerto] = @Or"& _ 
                "iginal_Mail_RecepcionPuerto) AND ([Mail_RecepcionUsuario] = @Original_Mail_Recep"& _ 
                "cionUsuario) AND ([Mail_RecepcionPassword] = @Original_Mail_RecepcionPassword) AN"& _ 
                "D ([Mail_EnvioServidor] = @Original_Mail_EnvioServidor) AND ([Mail_EnvioTipoSegu"& _ 
                "ridad] = @Original_Mail_EnvioTipoSeguridad) AND ([Mail_EnvioPuerto] = @Original_M"& _ 
                "ail_EnvioPuerto) AND ([Mail_EnvioUsuario] = @Original_Mail_EnvioUsuario) AND ([Ma"& _ 
                "il_EnvioPassword] = @Original_Mail_EnvioPassword) AND ([Mail_EnvioEmailDeEnvio] ="& _ 
                " @Original_Mail_EnvioEmailDeEnvio) AND ([Mail_EnvioSinAutenticacion] = @Original_"& _ 
                "Mail_EnvioSinAutenticacion) AND ([FTP_Servidor] = @Original_FTP_Servidor) AND ([F"& _ 
                "TP_Usuario] = @Original_FTP_Usuario) AND ([FTP_Password] = @Original_FTP_Password"& _ 
                ") AND ([FTP_RecepcionDirectorio] = @Original_FTP_RecepcionDirectorio) AND ([Disco"& _ 
                "_RecepcionDirectorio] = @Original_Disco_RecepcionDirectorio) AND ([Conexion_Dire"& _ 
                "cta_IP] = @Original_Conexion_Directa_IP) AND ([ConexDirecta_OpcionesAvanzadas] = "& _ 
                "@Original_ConexDirecta_OpcionesAvanzadas) AND ([ConexDirecta_AvPuerto] = @Origina"& _ 
                "l_ConexDirecta_AvPuerto) AND ([ConexDirecta_AvInstancia] = @Original_ConexDirect"& _ 
                "a_AvInstancia) AND ([ConexDirecta_AvUsuario] = @Original_ConexDirecta_AvUsuario)"& _ 
                " AND ([ConexDirecta_AvPassword] = @Original_ConexDirecta_AvPassword))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_RecepcionServidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionServidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_RecepcionTipoSeguridad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mail_RecepcionTipoSeguridad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_RecepcionPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Mail_RecepcionPuerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_RecepcionUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionUsuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_RecepcionPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioServidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioServidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioTipoSeguridad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mail_EnvioTipoSeguridad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Mail_EnvioPuerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioUsuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioEmailDeEnvio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioEmailDeEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioSinAutenticacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioSinAutenticacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FTP_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FTP_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FTP_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FTP_RecepcionDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_RecepcionDirectorio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disco_RecepcionDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disco_RecepcionDirectorio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Conexion_Directa_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Conexion_Directa_IP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexDirecta_OpcionesAvanzadas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_OpcionesAvanzadas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexDirecta_AvPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "ConexDirecta_AvPuerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexDirecta_AvInstancia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvInstancia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexDirecta_AvUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvUsuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexDirecta_AvPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[MedioDeConexion] ([Codigo], [Descripcion], [Tipo], [Mail_Recep"& _ 
                "cionServidor], [Mail_RecepcionTipoSeguridad], [Mail_RecepcionPuerto], [Mail_Rece"& _ 
                "pcionUsuario], [Mail_RecepcionPassword], [Mail_EnvioServidor], [Mail_EnvioTipoSe"& _ 
                "guridad], [Mail_EnvioPuerto], [Mail_EnvioUsuario], [Mail_EnvioPassword], [Mail_E"& _ 
                "nvioEmailDeEnvio], [Mail_EnvioSinAutenticacion], [FTP_Servidor], [FTP_Usuario], "& _ 
                "[FTP_Password], [FTP_RecepcionDirectorio], [Disco_RecepcionDirectorio], [Conexion"& _ 
                "_Directa_IP], [ConexDirecta_OpcionesAvanzadas], [ConexDirecta_AvPuerto], [ConexD"& _ 
                "irecta_AvInstancia], [ConexDirecta_AvUsuario], [ConexDirecta_AvPassword]) VALUES "& _ 
                "(@Codigo, @Descripcion, @Tipo, @Mail_RecepcionServidor, @Mail_RecepcionTipoSegurid"& _ 
                "ad, @Mail_RecepcionPuerto, @Mail_RecepcionUsuario, @Mail_RecepcionPassword, @Mail"& _ 
                "_EnvioServidor, @Mail_EnvioTipoSeguridad, @Mail_EnvioPuerto, @Mail_EnvioUsuario,"& _ 
                " @Mail_EnvioPassword, @Mail_EnvioEmailDeEnvio, @Mail_EnvioSinAutenticacion, @FTP_"& _ 
                "Servidor, @FTP_Usuario, @FTP_Password, @FTP_RecepcionDirectorio, @Disco_Recepcion"& _ 
                "Directorio, @Conexion_Directa_IP, @ConexDirecta_OpcionesAvanzadas, @ConexDirecta_"& _ 
                "AvPuerto, @ConexDirecta_AvInstancia, @ConexDirecta_AvUsuario, @ConexDirecta_AvPas"& _ 
                "sword);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Tipo, Mail_RecepcionServidor, Mail_Re"& _ 
                "cepcionTipoSeguridad, Mail_RecepcionPuerto, Mail_RecepcionUsuario, Mail_Recepcion"& _ 
                "Password, Mail_EnvioServidor, Mail_EnvioTipoSeguridad, Mail_EnvioPuerto, Mail_Env"& _ 
                "ioUsuario, Mail_EnvioPassword, Mail_EnvioEmailDeEnvio, Mail_EnvioSinAutenticacion"& _ 
                ", FTP_Servidor, FTP_Usuario, FTP_Password, FTP_RecepcionDirectorio, Disco_Recepci"& _ 
                "onDirectorio, Conexion_Directa_IP, ConexDirecta_OpcionesAvanzadas, ConexDirecta_A"& _ 
                "vPuerto, ConexDirecta_AvInstancia, ConexDirecta_AvUsuario, ConexDirecta_AvPasswor"& _ 
                "d FROM MedioDeConexion WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_RecepcionServidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionServidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_RecepcionTipoSeguridad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mail_RecepcionTipoSeguridad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_RecepcionPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Mail_RecepcionPuerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_RecepcionUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionUsuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_RecepcionPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioServidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioServidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioTipoSeguridad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mail_EnvioTipoSeguridad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Mail_EnvioPuerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioUsuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioEmailDeEnvio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioEmailDeEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioSinAutenticacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioSinAutenticacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FTP_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FTP_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FTP_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FTP_RecepcionDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_RecepcionDirectorio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disco_RecepcionDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disco_RecepcionDirectorio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Conexion_Directa_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Conexion_Directa_IP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexDirecta_OpcionesAvanzadas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_OpcionesAvanzadas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexDirecta_AvPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "ConexDirecta_AvPuerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexDirecta_AvInstancia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvInstancia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexDirecta_AvUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvUsuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexDirecta_AvPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[MedioDeConexion] SET [Codigo] = @Codigo, [Descripcion] = @Descripci"& _ 
                "on, [Tipo] = @Tipo, [Mail_RecepcionServidor] = @Mail_RecepcionServidor, [Mail_Rec"& _ 
                "epcionTipoSeguridad] = @Mail_RecepcionTipoSeguridad, [Mail_RecepcionPuerto] = @Ma"& _ 
                "il_RecepcionPuerto, [Mail_RecepcionUsuario] = @Mail_RecepcionUsuario, [Mail_Recep"& _ 
                "cionPassword] = @Mail_RecepcionPassword, [Mail_EnvioServidor] = @Mail_EnvioServid"& _ 
                "or, [Mail_EnvioTipoSeguridad] = @Mail_EnvioTipoSeguridad, [Mail_EnvioPuerto] = @M"& _ 
                "ail_EnvioPuerto, [Mail_EnvioUsuario] = @Mail_EnvioUsuario, [Mail_EnvioPassword] ="& _ 
                " @Mail_EnvioPassword, [Mail_EnvioEmailDeEnvio] = @Mail_EnvioEmailDeEnvio, [Mail_E"& _ 
                "nvioSinAutenticacion] = @Mail_EnvioSinAutenticacion, [FTP_Servidor] = @FTP_Servid"& _ 
                "or, [FTP_Usuario] = @FTP_Usuario, [FTP_Password] = @FTP_Password, [FTP_Recepcion"& _ 
                "Directorio] = @FTP_RecepcionDirectorio, [Disco_RecepcionDirectorio] = @Disco_Rece"& _ 
                "pcionDirectorio, [Conexion_Directa_IP] = @Conexion_Directa_IP, [ConexDirecta_Opci"& _ 
                "onesAvanzadas] = @ConexDirecta_OpcionesAvanzadas, [ConexDirecta_AvPuerto] = @Conex"& _ 
                "Directa_AvPuerto, [ConexDirecta_AvInstancia] = @ConexDirecta_AvInstancia, [ConexD"& _ 
                "irecta_AvUsuario] = @ConexDirecta_AvUsuario, [ConexDirecta_AvPassword] = @ConexDi"& _ 
                "recta_AvPassword WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion] = @Origi"& _ 
                "nal_Descripcion) AND ([Tipo] = @Original_Tipo) AND ([Mail_RecepcionServidor] = @O"& _ 
                "riginal_Mail_RecepcionServidor) AND ([Mail_RecepcionTipoSeguridad] = @Original_Ma"& _ 
                "il_RecepcionTipoSeguridad) AND ([Mail_RecepcionPuerto] = @Original_Mail_RecepcionPuerto"& _ 
                ") AND ([Mail_RecepcionUsuario] = @Original_Mail_RecepcionUsuario) AND ([Mail_Rece"& _ 
                "pcionPassword] = @Original_Mail_RecepcionPassword) AND ([Mail_EnvioServidor] = @O"& _ 
                "riginal_Mail_EnvioServidor) AND ([Mail_EnvioTipoSeguridad] = @Original_Mail_Envio"& _ 
                "TipoSeguridad) AND ([Mail_EnvioPuerto] = @Original_Mail_EnvioPuerto) AND ([Mail_E"& _ 
                "nvioUsuario] = @Original_Mail_EnvioUsuario) AND ([Mail_EnvioPassword] = @Original"& _ 
                "_Mail_EnvioPassword) AND ([Mail_EnvioEmailDeEnvio] = @Original_Mail_EnvioEmailDeE"& _ 
                "nvio) AND ([Mail_EnvioSinAutenticacion] = @Original_Mail_EnvioSinAutenticacion) A"& _ 
                "ND ([FTP_Servidor] = @Original_FTP_Servidor) AND ([FTP_Usuario] = @Original_FTP_U"& _ 
                "suario) AND ([FTP_Password] = @Original_FTP_Password) AND ([FTP_RecepcionDirector"& _ 
                "io] = @Original_FTP_RecepcionDirectorio) AND ([Disco_RecepcionDirectorio] = @Orig"& _ 
                "inal_Disco_RecepcionDirectorio) AND ([Conexion_Directa_IP] = @Original_Conexion_D"& _ 
                "irecta_IP) AND ([ConexDirecta_OpcionesAvanzadas] = @Original_ConexDirecta_OpcionesAv"& _ 
                "anzadas) AND ([ConexDirecta_AvPuerto] = @Original_ConexDirecta_AvPuerto)"& _ 
                " AND ([ConexDirecta_AvInstancia] = @Original_ConexDirecta_AvInstancia) AND ([Cone"& _ 
                "xDirecta_AvUsuario] = @Original_ConexDirecta_AvUsuario) AND ([ConexDirecta_AvPass"& _ 
                "word] = @Original_ConexDirecta_AvPassword));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo"& _ 
                ", Descripcion, Tipo, Mail_RecepcionServidor, Mail_RecepcionTipoSeguridad, Mail_Re"& _ 
                "cepcionPuerto, Mail_RecepcionUsuario, Mail_RecepcionPassword, Mail_EnvioServidor,"& _ 
                " Mail_EnvioTipoSeguridad, Mail_EnvioPuerto, Mail_EnvioUsuario, Mail_EnvioPassword,"& _ 
                " Mail_EnvioEmailDeEnvio, Mail_EnvioSinAutenticacion, FTP_Servidor, FTP_Usuario, F"& _ 
                "TP_Password, FTP_RecepcionDirectorio, Disco_RecepcionDirectorio, Conexion_Directa"& _ 
                "_IP, ConexDirecta_OpcionesAvanzadas, ConexDirecta_AvPuerto, ConexDirecta_AvInstan"& _ 
                "cia, ConexDirecta_AvUsuario, ConexDirecta_AvPassword FROM MedioDeConexion WHERE ("& _ 
                "Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_RecepcionServidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionServidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_RecepcionTipoSeguridad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mail_RecepcionTipoSeguridad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_RecepcionPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Mail_RecepcionPuerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_RecepcionUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionUsuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_RecepcionPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioServidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioServidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioTipoSeguridad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mail_EnvioTipoSeguridad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Mail_EnvioPuerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioUsuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioEmailDeEnvio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioEmailDeEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mail_EnvioSinAutenticacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioSinAutenticacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FTP_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FTP_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FTP_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FTP_RecepcionDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_RecepcionDirectorio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disco_RecepcionDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disco_RecepcionDirectorio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Conexion_Directa_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Conexion_Directa_IP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexDirecta_OpcionesAvanzadas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_OpcionesAvanzadas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexDirecta_AvPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "ConexDirecta_AvPuerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexDirecta_AvInstancia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvInstancia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexDirecta_AvUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvUsuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexDirecta_AvPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_RecepcionServidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionServidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_RecepcionTipoSeguridad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mail_RecepcionTipoSeguridad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_RecepcionPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Mail_RecepcionPuerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_RecepcionUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionUsuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_RecepcionPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_RecepcionPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioServidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioServidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioTipoSeguridad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mail_EnvioTipoSeguridad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Mail_EnvioPuerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioUsuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioEmailDeEnvio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioEmailDeEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mail_EnvioSinAutenticacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mail_EnvioSinAutenticacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FTP_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FTP_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FTP_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FTP_RecepcionDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FTP_RecepcionDirectorio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disco_RecepcionDirectorio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disco_RecepcionDirectorio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Conexion_Directa_IP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Conexion_Directa_IP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexDirecta_OpcionesAvanzadas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_OpcionesAvanzadas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexDirecta_AvPuerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "ConexDirecta_AvPuerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexDirecta_AvInstancia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvInstancia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexDirecta_AvUsuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvUsuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexDirecta_AvPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexDirecta_AvPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_ComunicacionesConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Codigo, Descripcion, Tipo, Mail_RecepcionServidor, Mail_RecepcionTipoSegur"& _ 
                "idad, Mail_RecepcionPuerto, Mail_RecepcionUsuario, Mail_RecepcionPassword, Mail_E"& _ 
                "nvioServidor, Mail_EnvioTipoSeguridad, Mail_EnvioPuerto, Mail_EnvioUsuario, Mail_"& _ 
                "EnvioPassword, Mail_EnvioEmailDeEnvio, Mail_EnvioSinAutenticacion, FTP_Servidor, "& _ 
                "FTP_Usuario, FTP_Password, FTP_RecepcionDirectorio, Disco_RecepcionDirectorio, Co"& _ 
                "nexion_Directa_IP, ConexDirecta_OpcionesAvanzadas, ConexDirecta_AvPuerto, ConexDi"& _ 
                "recta_AvInstancia, ConexDirecta_AvUsuario, ConexDirecta_AvPassword FROM dbo.Medio"& _ 
                "DeConexion"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConectividadConfiguracion.MedioDeConexionDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConectividadConfiguracion.MedioDeConexionDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConectividadConfiguracion.MedioDeConexionDataTable = New DsConectividadConfiguracion.MedioDeConexionDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConectividadConfiguracion.MedioDeConexionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConectividadConfiguracion) As Integer
            Return Me.Adapter.Update(dataSet, "MedioDeConexion")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Tipo As Decimal, ByVal Original_Mail_RecepcionServidor As String, ByVal Original_Mail_RecepcionTipoSeguridad As Decimal, ByVal Original_Mail_RecepcionPuerto As Decimal, ByVal Original_Mail_RecepcionUsuario As String, ByVal Original_Mail_RecepcionPassword As String, ByVal Original_Mail_EnvioServidor As String, ByVal Original_Mail_EnvioTipoSeguridad As Decimal, ByVal Original_Mail_EnvioPuerto As Decimal, ByVal Original_Mail_EnvioUsuario As String, ByVal Original_Mail_EnvioPassword As String, ByVal Original_Mail_EnvioEmailDeEnvio As String, ByVal Original_Mail_EnvioSinAutenticacion As Boolean, ByVal Original_FTP_Servidor As String, ByVal Original_FTP_Usuario As String, ByVal Original_FTP_Password As String, ByVal Original_FTP_RecepcionDirectorio As String, ByVal Original_Disco_RecepcionDirectorio As String, ByVal Original_Conexion_Directa_IP As String, ByVal Original_ConexDirecta_OpcionesAvanzadas As Boolean, ByVal Original_ConexDirecta_AvPuerto As Decimal, ByVal Original_ConexDirecta_AvInstancia As String, ByVal Original_ConexDirecta_AvUsuario As String, ByVal Original_ConexDirecta_AvPassword As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Tipo,Decimal)
            If (Original_Mail_RecepcionServidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_RecepcionServidor")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Mail_RecepcionServidor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Mail_RecepcionTipoSeguridad,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Mail_RecepcionPuerto,Decimal)
            If (Original_Mail_RecepcionUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_RecepcionUsuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Mail_RecepcionUsuario,String)
            End If
            If (Original_Mail_RecepcionPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_RecepcionPassword")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Mail_RecepcionPassword,String)
            End If
            If (Original_Mail_EnvioServidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_EnvioServidor")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Mail_EnvioServidor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Mail_EnvioTipoSeguridad,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Mail_EnvioPuerto,Decimal)
            If (Original_Mail_EnvioUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_EnvioUsuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Mail_EnvioUsuario,String)
            End If
            If (Original_Mail_EnvioPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_EnvioPassword")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Mail_EnvioPassword,String)
            End If
            If (Original_Mail_EnvioEmailDeEnvio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_EnvioEmailDeEnvio")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Mail_EnvioEmailDeEnvio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Mail_EnvioSinAutenticacion,Boolean)
            If (Original_FTP_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FTP_Servidor")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_FTP_Servidor,String)
            End If
            If (Original_FTP_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FTP_Usuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_FTP_Usuario,String)
            End If
            If (Original_FTP_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FTP_Password")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_FTP_Password,String)
            End If
            If (Original_FTP_RecepcionDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FTP_RecepcionDirectorio")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_FTP_RecepcionDirectorio,String)
            End If
            If (Original_Disco_RecepcionDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disco_RecepcionDirectorio")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Disco_RecepcionDirectorio,String)
            End If
            If (Original_Conexion_Directa_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Conexion_Directa_IP")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Conexion_Directa_IP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_ConexDirecta_OpcionesAvanzadas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_ConexDirecta_AvPuerto,Decimal)
            If (Original_ConexDirecta_AvInstancia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ConexDirecta_AvInstancia")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_ConexDirecta_AvInstancia,String)
            End If
            If (Original_ConexDirecta_AvUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ConexDirecta_AvUsuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_ConexDirecta_AvUsuario,String)
            End If
            If (Original_ConexDirecta_AvPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ConexDirecta_AvPassword")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_ConexDirecta_AvPassword,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Tipo As Decimal, ByVal Mail_RecepcionServidor As String, ByVal Mail_RecepcionTipoSeguridad As Decimal, ByVal Mail_RecepcionPuerto As Decimal, ByVal Mail_RecepcionUsuario As String, ByVal Mail_RecepcionPassword As String, ByVal Mail_EnvioServidor As String, ByVal Mail_EnvioTipoSeguridad As Decimal, ByVal Mail_EnvioPuerto As Decimal, ByVal Mail_EnvioUsuario As String, ByVal Mail_EnvioPassword As String, ByVal Mail_EnvioEmailDeEnvio As String, ByVal Mail_EnvioSinAutenticacion As Boolean, ByVal FTP_Servidor As String, ByVal FTP_Usuario As String, ByVal FTP_Password As String, ByVal FTP_RecepcionDirectorio As String, ByVal Disco_RecepcionDirectorio As String, ByVal Conexion_Directa_IP As String, ByVal ConexDirecta_OpcionesAvanzadas As Boolean, ByVal ConexDirecta_AvPuerto As Decimal, ByVal ConexDirecta_AvInstancia As String, ByVal ConexDirecta_AvUsuario As String, ByVal ConexDirecta_AvPassword As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Tipo,Decimal)
            If (Mail_RecepcionServidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_RecepcionServidor")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Mail_RecepcionServidor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Mail_RecepcionTipoSeguridad,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Mail_RecepcionPuerto,Decimal)
            If (Mail_RecepcionUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_RecepcionUsuario")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Mail_RecepcionUsuario,String)
            End If
            If (Mail_RecepcionPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_RecepcionPassword")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Mail_RecepcionPassword,String)
            End If
            If (Mail_EnvioServidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_EnvioServidor")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Mail_EnvioServidor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Mail_EnvioTipoSeguridad,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Mail_EnvioPuerto,Decimal)
            If (Mail_EnvioUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_EnvioUsuario")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Mail_EnvioUsuario,String)
            End If
            If (Mail_EnvioPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_EnvioPassword")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Mail_EnvioPassword,String)
            End If
            If (Mail_EnvioEmailDeEnvio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_EnvioEmailDeEnvio")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Mail_EnvioEmailDeEnvio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Mail_EnvioSinAutenticacion,Boolean)
            If (FTP_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FTP_Servidor")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(FTP_Servidor,String)
            End If
            If (FTP_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FTP_Usuario")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(FTP_Usuario,String)
            End If
            If (FTP_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FTP_Password")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(FTP_Password,String)
            End If
            If (FTP_RecepcionDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FTP_RecepcionDirectorio")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(FTP_RecepcionDirectorio,String)
            End If
            If (Disco_RecepcionDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disco_RecepcionDirectorio")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Disco_RecepcionDirectorio,String)
            End If
            If (Conexion_Directa_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Conexion_Directa_IP")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Conexion_Directa_IP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(ConexDirecta_OpcionesAvanzadas,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(ConexDirecta_AvPuerto,Decimal)
            If (ConexDirecta_AvInstancia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ConexDirecta_AvInstancia")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ConexDirecta_AvInstancia,String)
            End If
            If (ConexDirecta_AvUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ConexDirecta_AvUsuario")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ConexDirecta_AvUsuario,String)
            End If
            If (ConexDirecta_AvPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ConexDirecta_AvPassword")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ConexDirecta_AvPassword,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Tipo As Decimal, ByVal Mail_RecepcionServidor As String, ByVal Mail_RecepcionTipoSeguridad As Decimal, ByVal Mail_RecepcionPuerto As Decimal, ByVal Mail_RecepcionUsuario As String, ByVal Mail_RecepcionPassword As String, ByVal Mail_EnvioServidor As String, ByVal Mail_EnvioTipoSeguridad As Decimal, ByVal Mail_EnvioPuerto As Decimal, ByVal Mail_EnvioUsuario As String, ByVal Mail_EnvioPassword As String, ByVal Mail_EnvioEmailDeEnvio As String, ByVal Mail_EnvioSinAutenticacion As Boolean, ByVal FTP_Servidor As String, ByVal FTP_Usuario As String, ByVal FTP_Password As String, ByVal FTP_RecepcionDirectorio As String, ByVal Disco_RecepcionDirectorio As String, ByVal Conexion_Directa_IP As String, ByVal ConexDirecta_OpcionesAvanzadas As Boolean, ByVal ConexDirecta_AvPuerto As Decimal, ByVal ConexDirecta_AvInstancia As String, ByVal ConexDirecta_AvUsuario As String, ByVal ConexDirecta_AvPassword As String, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Tipo As Decimal, ByVal Original_Mail_RecepcionServidor As String, ByVal Original_Mail_RecepcionTipoSeguridad As Decimal, ByVal Original_Mail_RecepcionPuerto As Decimal, ByVal Original_Mail_RecepcionUsuario As String, ByVal Original_Mail_RecepcionPassword As String, ByVal Original_Mail_EnvioServidor As String, ByVal Original_Mail_EnvioTipoSeguridad As Decimal, ByVal Original_Mail_EnvioPuerto As Decimal, ByVal Original_Mail_EnvioUsuario As String, ByVal Original_Mail_EnvioPassword As String, ByVal Original_Mail_EnvioEmailDeEnvio As String, ByVal Original_Mail_EnvioSinAutenticacion As Boolean, ByVal Original_FTP_Servidor As String, ByVal Original_FTP_Usuario As String, ByVal Original_FTP_Password As String, ByVal Original_FTP_RecepcionDirectorio As String, ByVal Original_Disco_RecepcionDirectorio As String, ByVal Original_Conexion_Directa_IP As String, ByVal Original_ConexDirecta_OpcionesAvanzadas As Boolean, ByVal Original_ConexDirecta_AvPuerto As Decimal, ByVal Original_ConexDirecta_AvInstancia As String, ByVal Original_ConexDirecta_AvUsuario As String, ByVal Original_ConexDirecta_AvPassword As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Tipo,Decimal)
            If (Mail_RecepcionServidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_RecepcionServidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Mail_RecepcionServidor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Mail_RecepcionTipoSeguridad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Mail_RecepcionPuerto,Decimal)
            If (Mail_RecepcionUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_RecepcionUsuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Mail_RecepcionUsuario,String)
            End If
            If (Mail_RecepcionPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_RecepcionPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Mail_RecepcionPassword,String)
            End If
            If (Mail_EnvioServidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_EnvioServidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Mail_EnvioServidor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Mail_EnvioTipoSeguridad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Mail_EnvioPuerto,Decimal)
            If (Mail_EnvioUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_EnvioUsuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Mail_EnvioUsuario,String)
            End If
            If (Mail_EnvioPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_EnvioPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Mail_EnvioPassword,String)
            End If
            If (Mail_EnvioEmailDeEnvio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Mail_EnvioEmailDeEnvio")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Mail_EnvioEmailDeEnvio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Mail_EnvioSinAutenticacion,Boolean)
            If (FTP_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FTP_Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(FTP_Servidor,String)
            End If
            If (FTP_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FTP_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(FTP_Usuario,String)
            End If
            If (FTP_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FTP_Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(FTP_Password,String)
            End If
            If (FTP_RecepcionDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FTP_RecepcionDirectorio")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(FTP_RecepcionDirectorio,String)
            End If
            If (Disco_RecepcionDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disco_RecepcionDirectorio")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Disco_RecepcionDirectorio,String)
            End If
            If (Conexion_Directa_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Conexion_Directa_IP")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Conexion_Directa_IP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ConexDirecta_OpcionesAvanzadas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(ConexDirecta_AvPuerto,Decimal)
            If (ConexDirecta_AvInstancia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ConexDirecta_AvInstancia")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ConexDirecta_AvInstancia,String)
            End If
            If (ConexDirecta_AvUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ConexDirecta_AvUsuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ConexDirecta_AvUsuario,String)
            End If
            If (ConexDirecta_AvPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ConexDirecta_AvPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ConexDirecta_AvPassword,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Tipo,Decimal)
            If (Original_Mail_RecepcionServidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_RecepcionServidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Mail_RecepcionServidor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Mail_RecepcionTipoSeguridad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Mail_RecepcionPuerto,Decimal)
            If (Original_Mail_RecepcionUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_RecepcionUsuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Mail_RecepcionUsuario,String)
            End If
            If (Original_Mail_RecepcionPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_RecepcionPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Mail_RecepcionPassword,String)
            End If
            If (Original_Mail_EnvioServidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_EnvioServidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Mail_EnvioServidor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Mail_EnvioTipoSeguridad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Mail_EnvioPuerto,Decimal)
            If (Original_Mail_EnvioUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_EnvioUsuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Mail_EnvioUsuario,String)
            End If
            If (Original_Mail_EnvioPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_EnvioPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Mail_EnvioPassword,String)
            End If
            If (Original_Mail_EnvioEmailDeEnvio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Mail_EnvioEmailDeEnvio")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Mail_EnvioEmailDeEnvio,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Mail_EnvioSinAutenticacion,Boolean)
            If (Original_FTP_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FTP_Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_FTP_Servidor,String)
            End If
            If (Original_FTP_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FTP_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_FTP_Usuario,String)
            End If
            If (Original_FTP_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FTP_Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_FTP_Password,String)
            End If
            If (Original_FTP_RecepcionDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FTP_RecepcionDirectorio")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_FTP_RecepcionDirectorio,String)
            End If
            If (Original_Disco_RecepcionDirectorio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disco_RecepcionDirectorio")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Disco_RecepcionDirectorio,String)
            End If
            If (Original_Conexion_Directa_IP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Conexion_Directa_IP")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Conexion_Directa_IP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_ConexDirecta_OpcionesAvanzadas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_ConexDirecta_AvPuerto,Decimal)
            If (Original_ConexDirecta_AvInstancia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ConexDirecta_AvInstancia")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_ConexDirecta_AvInstancia,String)
            End If
            If (Original_ConexDirecta_AvUsuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ConexDirecta_AvUsuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_ConexDirecta_AvUsuario,String)
            End If
            If (Original_ConexDirecta_AvPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ConexDirecta_AvPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_ConexDirecta_AvPassword,String)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Tipo As Decimal, ByVal Mail_RecepcionServidor As String, ByVal Mail_RecepcionTipoSeguridad As Decimal, ByVal Mail_RecepcionPuerto As Decimal, ByVal Mail_RecepcionUsuario As String, ByVal Mail_RecepcionPassword As String, ByVal Mail_EnvioServidor As String, ByVal Mail_EnvioTipoSeguridad As Decimal, ByVal Mail_EnvioPuerto As Decimal, ByVal Mail_EnvioUsuario As String, ByVal Mail_EnvioPassword As String, ByVal Mail_EnvioEmailDeEnvio As String, ByVal Mail_EnvioSinAutenticacion As Boolean, ByVal FTP_Servidor As String, ByVal FTP_Usuario As String, ByVal FTP_Password As String, ByVal FTP_RecepcionDirectorio As String, ByVal Disco_RecepcionDirectorio As String, ByVal Conexion_Directa_IP As String, ByVal ConexDirecta_OpcionesAvanzadas As Boolean, ByVal ConexDirecta_AvPuerto As Decimal, ByVal ConexDirecta_AvInstancia As String, ByVal ConexDirecta_AvUsuario As String, ByVal ConexDirecta_AvPassword As String, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Tipo As Decimal, ByVal Original_Mail_RecepcionServidor As String, ByVal Original_Mail_RecepcionTipoSeguridad As Decimal, ByVal Original_Mail_RecepcionPuerto As Decimal, ByVal Original_Mail_RecepcionUsuario As String, ByVal Original_Mail_RecepcionPassword As String, ByVal Original_Mail_EnvioServidor As String, ByVal Original_Mail_EnvioTipoSeguridad As Decimal, ByVal Original_Mail_EnvioPuerto As Decimal, ByVal Original_Mail_EnvioUsuario As String, ByVal Original_Mail_EnvioPassword As String, ByVal Original_Mail_EnvioEmailDeEnvio As String, ByVal Original_Mail_EnvioSinAutenticacion As Boolean, ByVal Original_FTP_Servidor As String, ByVal Original_FTP_Usuario As String, ByVal Original_FTP_Password As String, ByVal Original_FTP_RecepcionDirectorio As String, ByVal Original_Disco_RecepcionDirectorio As String, ByVal Original_Conexion_Directa_IP As String, ByVal Original_ConexDirecta_OpcionesAvanzadas As Boolean, ByVal Original_ConexDirecta_AvPuerto As Decimal, ByVal Original_ConexDirecta_AvInstancia As String, ByVal Original_ConexDirecta_AvUsuario As String, ByVal Original_ConexDirecta_AvPassword As String) As Integer
            Return Me.Update(Original_Codigo, Descripcion, Tipo, Mail_RecepcionServidor, Mail_RecepcionTipoSeguridad, Mail_RecepcionPuerto, Mail_RecepcionUsuario, Mail_RecepcionPassword, Mail_EnvioServidor, Mail_EnvioTipoSeguridad, Mail_EnvioPuerto, Mail_EnvioUsuario, Mail_EnvioPassword, Mail_EnvioEmailDeEnvio, Mail_EnvioSinAutenticacion, FTP_Servidor, FTP_Usuario, FTP_Password, FTP_RecepcionDirectorio, Disco_RecepcionDirectorio, Conexion_Directa_IP, ConexDirecta_OpcionesAvanzadas, ConexDirecta_AvPuerto, ConexDirecta_AvInstancia, ConexDirecta_AvUsuario, ConexDirecta_AvPassword, Original_Codigo, Original_Descripcion, Original_Tipo, Original_Mail_RecepcionServidor, Original_Mail_RecepcionTipoSeguridad, Original_Mail_RecepcionPuerto, Original_Mail_RecepcionUsuario, Original_Mail_RecepcionPassword, Original_Mail_EnvioServidor, Original_Mail_EnvioTipoSeguridad, Original_Mail_EnvioPuerto, Original_Mail_EnvioUsuario, Original_Mail_EnvioPassword, Original_Mail_EnvioEmailDeEnvio, Original_Mail_EnvioSinAutenticacion, Original_FTP_Servidor, Original_FTP_Usuario, Original_FTP_Password, Original_FTP_RecepcionDirectorio, Original_Disco_RecepcionDirectorio, Original_Conexion_Directa_IP, Original_ConexDirecta_OpcionesAvanzadas, Original_ConexDirecta_AvPuerto, Original_ConexDirecta_AvInstancia, Original_ConexDirecta_AvUsuario, Original_ConexDirecta_AvPassword)
        End Function
    End Class
    
End Namespace
