Option Strict Off
Option Explicit On

Namespace DSConfigComuTermTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_ComuTermTableAdapter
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
            tableMapping.DataSetTable = "Config_ComuTerm"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Usuario", "Usuario")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("ServidorPOP3", "ServidorPOP3")
            tableMapping.ColumnMappings.Add("PuertoPOP3", "PuertoPOP3")
            tableMapping.ColumnMappings.Add("ServidorSMTP", "ServidorSMTP")
            tableMapping.ColumnMappings.Add("PuertoSMTP", "PuertoSMTP")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("EmailRemoto", "EmailRemoto")
            tableMapping.ColumnMappings.Add("SmtpAut", "SmtpAut")
            tableMapping.ColumnMappings.Add("UsuarioAut", "UsuarioAut")
            tableMapping.ColumnMappings.Add("PasswordAut", "PasswordAut")
            tableMapping.ColumnMappings.Add("ServidorFTP", "ServidorFTP")
            tableMapping.ColumnMappings.Add("DirectorioFTP", "DirectorioFTP")
            tableMapping.ColumnMappings.Add("DirectorioFTPRemoto", "DirectorioFTPRemoto")
            tableMapping.ColumnMappings.Add("UsuarioFTP", "UsuarioFTP")
            tableMapping.ColumnMappings.Add("PasswordFTP", "PasswordFTP")
            tableMapping.ColumnMappings.Add("DirectorioLocal", "DirectorioLocal")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("DirectorioRemoto", "DirectorioRemoto")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("TipoSeguridadEntrada", "TipoSeguridadEntrada")
            tableMapping.ColumnMappings.Add("TipoSeguridadSalida", "TipoSeguridadSalida")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_ComuTerm] WHERE (([Codigo] = @Original_Codigo) AND ([Usuario"& _ 
                "] = @Original_Usuario) AND ([Password] = @Original_Password) AND ([ServidorPOP3]"& _ 
                " = @Original_ServidorPOP3) AND ([PuertoPOP3] = @Original_PuertoPOP3) AND ([Servi"& _ 
                "dorSMTP] = @Original_ServidorSMTP) AND ([PuertoSMTP] = @Original_PuertoSMTP) AND"& _ 
                " ([Email] = @Original_Email) AND ([EmailRemoto] = @Original_EmailRemoto) AND ([S"& _ 
                "mtpAut] = @Original_SmtpAut) AND ([UsuarioAut] = @Original_UsuarioAut) AND ([Pas"& _ 
                "swordAut] = @Original_PasswordAut) AND ([ServidorFTP] = @Original_ServidorFTP) A"& _ 
                "ND ([DirectorioFTP] = @Original_DirectorioFTP) AND ([DirectorioFTPRemoto] = @Ori"& _ 
                "ginal_DirectorioFTPRemoto) AND ([UsuarioFTP] = @Original_UsuarioFTP) AND ([Passw"& _ 
                "ordFTP] = @Original_PasswordFTP) AND ([DirectorioLocal] = @Original_DirectorioLo"& _ 
                "cal) AND ([DirectorioRemoto] = @Original_DirectorioRemoto) AND ([Tipo] = @Origin"& _ 
                "al_Tipo) AND ([Descripcion] = @Original_Descripcion) AND ([TipoSeguridadEntrada]"& _ 
                " = @Original_TipoSeguridadEntrada) AND ([TipoSeguridadSalida] = @Original_TipoSe"& _ 
                "guridadSalida))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorPOP3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorPOP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoPOP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPOP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorSMTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSMTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoSMTP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoSMTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EmailRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmtpAut", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SmtpAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorFTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioFTPRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFTPRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioFTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordFTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioLocal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioLocal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoSeguridadEntrada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadEntrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoSeguridadSalida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadSalida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_ComuTerm] ([Codigo], [Usuario], [Password], [ServidorPOP3], ["& _ 
                "PuertoPOP3], [ServidorSMTP], [PuertoSMTP], [Email], [EmailRemoto], [SmtpAut], [U"& _ 
                "suarioAut], [PasswordAut], [ServidorFTP], [DirectorioFTP], [DirectorioFTPRemoto]"& _ 
                ", [UsuarioFTP], [PasswordFTP], [DirectorioLocal], [DirectorioRemoto], [Tipo], [D"& _ 
                "escripcion], [TipoSeguridadEntrada], [TipoSeguridadSalida]) VALUES (@Codigo, @Us"& _ 
                "uario, @Password, @ServidorPOP3, @PuertoPOP3, @ServidorSMTP, @PuertoSMTP, @Email"& _ 
                ", @EmailRemoto, @SmtpAut, @UsuarioAut, @PasswordAut, @ServidorFTP, @DirectorioFT"& _ 
                "P, @DirectorioFTPRemoto, @UsuarioFTP, @PasswordFTP, @DirectorioLocal, @Directori"& _ 
                "oRemoto, @Tipo, @Descripcion, @TipoSeguridadEntrada, @TipoSeguridadSalida);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Usuario, Password, ServidorP"& _ 
                "OP3, PuertoPOP3, ServidorSMTP, PuertoSMTP, Email, EmailRemoto, SmtpAut, UsuarioAu"& _ 
                "t, PasswordAut, ServidorFTP, DirectorioFTP, DirectorioFTPRemoto, UsuarioFTP, Pass"& _ 
                "wordFTP, DirectorioLocal, DirectorioRemoto, Tipo, Descripcion, TipoSeguridadEntr"& _ 
                "ada, TipoSeguridadSalida FROM Config_ComuTerm WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorPOP3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorPOP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoPOP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPOP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorSMTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSMTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoSMTP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoSMTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmtpAut", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SmtpAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorFTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioFTPRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFTPRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioFTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordFTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioLocal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioLocal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoSeguridadEntrada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadEntrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoSeguridadSalida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadSalida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_ComuTerm] SET [Codigo] = @Codigo, [Usuario] = @Usuario, [Password"& _ 
                "] = @Password, [ServidorPOP3] = @ServidorPOP3, [PuertoPOP3] = @PuertoPOP3, [Serv"& _ 
                "idorSMTP] = @ServidorSMTP, [PuertoSMTP] = @PuertoSMTP, [Email] = @Email, [EmailR"& _ 
                "emoto] = @EmailRemoto, [SmtpAut] = @SmtpAut, [UsuarioAut] = @UsuarioAut, [Passwo"& _ 
                "rdAut] = @PasswordAut, [ServidorFTP] = @ServidorFTP, [DirectorioFTP] = @Director"& _ 
                "ioFTP, [DirectorioFTPRemoto] = @DirectorioFTPRemoto, [UsuarioFTP] = @UsuarioFTP,"& _ 
                " [PasswordFTP] = @PasswordFTP, [DirectorioLocal] = @DirectorioLocal, [Directorio"& _ 
                "Remoto] = @DirectorioRemoto, [Tipo] = @Tipo, [Descripcion] = @Descripcion, [Tipo"& _ 
                "SeguridadEntrada] = @TipoSeguridadEntrada, [TipoSeguridadSalida] = @TipoSeguridad"& _ 
                "Salida WHERE (([Codigo] = @Original_Codigo) AND ([Usuario] = @Original_Usuario) "& _ 
                "AND ([Password] = @Original_Password) AND ([ServidorPOP3] = @Original_ServidorPO"& _ 
                "P3) AND ([PuertoPOP3] = @Original_PuertoPOP3) AND ([ServidorSMTP] = @Original_Se"& _ 
                "rvidorSMTP) AND ([PuertoSMTP] = @Original_PuertoSMTP) AND ([Email] = @Original_E"& _ 
                "mail) AND ([EmailRemoto] = @Original_EmailRemoto) AND ([SmtpAut] = @Original_Smt"& _ 
                "pAut) AND ([UsuarioAut] = @Original_UsuarioAut) AND ([PasswordAut] = @Original_P"& _ 
                "asswordAut) AND ([ServidorFTP] = @Original_ServidorFTP) AND ([DirectorioFTP] = @"& _ 
                "Original_DirectorioFTP) AND ([DirectorioFTPRemoto] = @Original_DirectorioFTPRemo"& _ 
                "to) AND ([UsuarioFTP] = @Original_UsuarioFTP) AND ([PasswordFTP] = @Original_Pas"& _ 
                "swordFTP) AND ([DirectorioLocal] = @Original_DirectorioLocal) AND ([DirectorioRe"& _ 
                "moto] = @Original_DirectorioRemoto) AND ([Tipo] = @Original_Tipo) AND ([Descripci"& _ 
                "on] = @Original_Descripcion) AND ([TipoSeguridadEntrada] = @Original_TipoSegurid"& _ 
                "adEntrada) AND ([TipoSeguridadSalida] = @Original_TipoSeguridadSalida));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, "& _ 
                "Usuario, Password, ServidorPOP3, PuertoPOP3, ServidorSMTP, PuertoSMTP, Email, Ema"& _ 
                "ilRemoto, SmtpAut, UsuarioAut, PasswordAut, ServidorFTP, DirectorioFTP, Directori"& _ 
                "oFTPRemoto, UsuarioFTP, PasswordFTP, DirectorioLocal, DirectorioRemoto, Tipo, Des"& _ 
                "cripcion, TipoSeguridadEntrada, TipoSeguridadSalida FROM Config_ComuTerm WHERE (C"& _ 
                "odigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorPOP3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorPOP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoPOP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPOP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorSMTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSMTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoSMTP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoSMTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmtpAut", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SmtpAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorFTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioFTPRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFTPRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioFTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordFTP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioLocal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioLocal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoSeguridadEntrada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadEntrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoSeguridadSalida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadSalida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorPOP3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorPOP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoPOP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPOP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorSMTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSMTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoSMTP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoSMTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EmailRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmtpAut", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SmtpAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorFTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioFTPRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFTPRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioFTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordFTP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordFTP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioLocal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioLocal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoSeguridadEntrada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadEntrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoSeguridadSalida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadSalida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Usuario, Password, ServidorPOP3, PuertoPOP3, ServidorSMTP,"& _ 
                " PuertoSMTP, Email, EmailRemoto, SmtpAut, UsuarioAut, PasswordAut, ServidorFTP, "& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DirectorioFTP, DirectorioFTPRemoto, Usuari"& _ 
                "oFTP, PasswordFTP, DirectorioLocal, DirectorioRemoto, Tipo, Descripcion, TipoSegu"& _ 
                "ridadEntrada, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         TipoSeguridadSalida"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            "& _ 
                "Config_ComuTerm"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DSConfigComuTerm.Config_ComuTermDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DSConfigComuTerm.Config_ComuTermDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DSConfigComuTerm.Config_ComuTermDataTable = New DSConfigComuTerm.Config_ComuTermDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DSConfigComuTerm.Config_ComuTermDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DSConfigComuTerm) As Integer
            Return Me.Adapter.Update(dataSet, "Config_ComuTerm")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Usuario As String, ByVal Original_Password As String, ByVal Original_ServidorPOP3 As String, ByVal Original_PuertoPOP3 As Decimal, ByVal Original_ServidorSMTP As String, ByVal Original_PuertoSMTP As Decimal, ByVal Original_Email As String, ByVal Original_EmailRemoto As String, ByVal Original_SmtpAut As Decimal, ByVal Original_UsuarioAut As String, ByVal Original_PasswordAut As String, ByVal Original_ServidorFTP As String, ByVal Original_DirectorioFTP As String, ByVal Original_DirectorioFTPRemoto As String, ByVal Original_UsuarioFTP As String, ByVal Original_PasswordFTP As String, ByVal Original_DirectorioLocal As String, ByVal Original_DirectorioRemoto As String, ByVal Original_Tipo As Decimal, ByVal Original_Descripcion As String, ByVal Original_TipoSeguridadEntrada As Decimal, ByVal Original_TipoSeguridadSalida As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Usuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Usuario,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Password,String)
            End If
            If (Original_ServidorPOP3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorPOP3")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ServidorPOP3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_PuertoPOP3,Decimal)
            If (Original_ServidorSMTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorSMTP")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ServidorSMTP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PuertoSMTP,Decimal)
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Email,String)
            End If
            If (Original_EmailRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmailRemoto")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_EmailRemoto,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_SmtpAut,Decimal)
            If (Original_UsuarioAut Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioAut")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_UsuarioAut,String)
            End If
            If (Original_PasswordAut Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordAut")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PasswordAut,String)
            End If
            If (Original_ServidorFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorFTP")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ServidorFTP,String)
            End If
            If (Original_DirectorioFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioFTP")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_DirectorioFTP,String)
            End If
            If (Original_DirectorioFTPRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioFTPRemoto")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_DirectorioFTPRemoto,String)
            End If
            If (Original_UsuarioFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioFTP")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_UsuarioFTP,String)
            End If
            If (Original_PasswordFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordFTP")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_PasswordFTP,String)
            End If
            If (Original_DirectorioLocal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioLocal")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_DirectorioLocal,String)
            End If
            If (Original_DirectorioRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioRemoto")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_DirectorioRemoto,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Tipo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_TipoSeguridadEntrada,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_TipoSeguridadSalida,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Usuario As String, ByVal Password As String, ByVal ServidorPOP3 As String, ByVal PuertoPOP3 As Decimal, ByVal ServidorSMTP As String, ByVal PuertoSMTP As Decimal, ByVal Email As String, ByVal EmailRemoto As String, ByVal SmtpAut As Decimal, ByVal UsuarioAut As String, ByVal PasswordAut As String, ByVal ServidorFTP As String, ByVal DirectorioFTP As String, ByVal DirectorioFTPRemoto As String, ByVal UsuarioFTP As String, ByVal PasswordFTP As String, ByVal DirectorioLocal As String, ByVal DirectorioRemoto As String, ByVal Tipo As Decimal, ByVal Descripcion As String, ByVal TipoSeguridadEntrada As Decimal, ByVal TipoSeguridadSalida As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Usuario")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Usuario,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Password,String)
            End If
            If (ServidorPOP3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorPOP3")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ServidorPOP3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(PuertoPOP3,Decimal)
            If (ServidorSMTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorSMTP")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ServidorSMTP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(PuertoSMTP,Decimal)
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Email,String)
            End If
            If (EmailRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmailRemoto")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(EmailRemoto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(SmtpAut,Decimal)
            If (UsuarioAut Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioAut")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(UsuarioAut,String)
            End If
            If (PasswordAut Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordAut")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(PasswordAut,String)
            End If
            If (ServidorFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorFTP")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ServidorFTP,String)
            End If
            If (DirectorioFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioFTP")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DirectorioFTP,String)
            End If
            If (DirectorioFTPRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioFTPRemoto")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DirectorioFTPRemoto,String)
            End If
            If (UsuarioFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioFTP")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(UsuarioFTP,String)
            End If
            If (PasswordFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordFTP")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(PasswordFTP,String)
            End If
            If (DirectorioLocal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioLocal")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DirectorioLocal,String)
            End If
            If (DirectorioRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioRemoto")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DirectorioRemoto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Tipo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(TipoSeguridadEntrada,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(TipoSeguridadSalida,Decimal)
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
                    ByVal Codigo As Decimal,  _
                    ByVal Usuario As String,  _
                    ByVal Password As String,  _
                    ByVal ServidorPOP3 As String,  _
                    ByVal PuertoPOP3 As Decimal,  _
                    ByVal ServidorSMTP As String,  _
                    ByVal PuertoSMTP As Decimal,  _
                    ByVal Email As String,  _
                    ByVal EmailRemoto As String,  _
                    ByVal SmtpAut As Decimal,  _
                    ByVal UsuarioAut As String,  _
                    ByVal PasswordAut As String,  _
                    ByVal ServidorFTP As String,  _
                    ByVal DirectorioFTP As String,  _
                    ByVal DirectorioFTPRemoto As String,  _
                    ByVal UsuarioFTP As String,  _
                    ByVal PasswordFTP As String,  _
                    ByVal DirectorioLocal As String,  _
                    ByVal DirectorioRemoto As String,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal TipoSeguridadEntrada As Decimal,  _
                    ByVal TipoSeguridadSalida As Decimal,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Usuario As String,  _
                    ByVal Original_Password As String,  _
                    ByVal Original_ServidorPOP3 As String,  _
                    ByVal Original_PuertoPOP3 As Decimal,  _
                    ByVal Original_ServidorSMTP As String,  _
                    ByVal Original_PuertoSMTP As Decimal,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_EmailRemoto As String,  _
                    ByVal Original_SmtpAut As Decimal,  _
                    ByVal Original_UsuarioAut As String,  _
                    ByVal Original_PasswordAut As String,  _
                    ByVal Original_ServidorFTP As String,  _
                    ByVal Original_DirectorioFTP As String,  _
                    ByVal Original_DirectorioFTPRemoto As String,  _
                    ByVal Original_UsuarioFTP As String,  _
                    ByVal Original_PasswordFTP As String,  _
                    ByVal Original_DirectorioLocal As String,  _
                    ByVal Original_DirectorioRemoto As String,  _
                    ByVal Original_Tipo As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_TipoSeguridadEntrada As Decimal,  _
                    ByVal Original_TipoSeguridadSalida As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Usuario,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Password,String)
            End If
            If (ServidorPOP3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorPOP3")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ServidorPOP3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PuertoPOP3,Decimal)
            If (ServidorSMTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorSMTP")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ServidorSMTP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PuertoSMTP,Decimal)
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Email,String)
            End If
            If (EmailRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmailRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(EmailRemoto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SmtpAut,Decimal)
            If (UsuarioAut Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioAut")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(UsuarioAut,String)
            End If
            If (PasswordAut Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordAut")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PasswordAut,String)
            End If
            If (ServidorFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorFTP")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ServidorFTP,String)
            End If
            If (DirectorioFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioFTP")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DirectorioFTP,String)
            End If
            If (DirectorioFTPRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioFTPRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DirectorioFTPRemoto,String)
            End If
            If (UsuarioFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioFTP")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(UsuarioFTP,String)
            End If
            If (PasswordFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordFTP")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(PasswordFTP,String)
            End If
            If (DirectorioLocal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioLocal")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DirectorioLocal,String)
            End If
            If (DirectorioRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DirectorioRemoto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Tipo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TipoSeguridadEntrada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(TipoSeguridadSalida,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Codigo,Decimal)
            If (Original_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Usuario,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Password,String)
            End If
            If (Original_ServidorPOP3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorPOP3")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_ServidorPOP3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_PuertoPOP3,Decimal)
            If (Original_ServidorSMTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorSMTP")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_ServidorSMTP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_PuertoSMTP,Decimal)
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Email,String)
            End If
            If (Original_EmailRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmailRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_EmailRemoto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_SmtpAut,Decimal)
            If (Original_UsuarioAut Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioAut")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_UsuarioAut,String)
            End If
            If (Original_PasswordAut Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordAut")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_PasswordAut,String)
            End If
            If (Original_ServidorFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorFTP")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_ServidorFTP,String)
            End If
            If (Original_DirectorioFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioFTP")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_DirectorioFTP,String)
            End If
            If (Original_DirectorioFTPRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioFTPRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_DirectorioFTPRemoto,String)
            End If
            If (Original_UsuarioFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioFTP")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_UsuarioFTP,String)
            End If
            If (Original_PasswordFTP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordFTP")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_PasswordFTP,String)
            End If
            If (Original_DirectorioLocal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioLocal")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_DirectorioLocal,String)
            End If
            If (Original_DirectorioRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_DirectorioRemoto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Tipo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_TipoSeguridadEntrada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_TipoSeguridadSalida,Decimal)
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
                    ByVal Usuario As String,  _
                    ByVal Password As String,  _
                    ByVal ServidorPOP3 As String,  _
                    ByVal PuertoPOP3 As Decimal,  _
                    ByVal ServidorSMTP As String,  _
                    ByVal PuertoSMTP As Decimal,  _
                    ByVal Email As String,  _
                    ByVal EmailRemoto As String,  _
                    ByVal SmtpAut As Decimal,  _
                    ByVal UsuarioAut As String,  _
                    ByVal PasswordAut As String,  _
                    ByVal ServidorFTP As String,  _
                    ByVal DirectorioFTP As String,  _
                    ByVal DirectorioFTPRemoto As String,  _
                    ByVal UsuarioFTP As String,  _
                    ByVal PasswordFTP As String,  _
                    ByVal DirectorioLocal As String,  _
                    ByVal DirectorioRemoto As String,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal TipoSeguridadEntrada As Decimal,  _
                    ByVal TipoSeguridadSalida As Decimal,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Usuario As String,  _
                    ByVal Original_Password As String,  _
                    ByVal Original_ServidorPOP3 As String,  _
                    ByVal Original_PuertoPOP3 As Decimal,  _
                    ByVal Original_ServidorSMTP As String,  _
                    ByVal Original_PuertoSMTP As Decimal,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_EmailRemoto As String,  _
                    ByVal Original_SmtpAut As Decimal,  _
                    ByVal Original_UsuarioAut As String,  _
                    ByVal Original_PasswordAut As String,  _
                    ByVal Original_ServidorFTP As String,  _
                    ByVal Original_DirectorioFTP As String,  _
                    ByVal Original_DirectorioFTPRemoto As String,  _
                    ByVal Original_UsuarioFTP As String,  _
                    ByVal Original_PasswordFTP As String,  _
                    ByVal Original_DirectorioLocal As String,  _
                    ByVal Original_DirectorioRemoto As String,  _
                    ByVal Original_Tipo As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_TipoSeguridadEntrada As Decimal,  _
                    ByVal Original_TipoSeguridadSalida As Decimal) As Integer
            Return Me.Update(Original_Codigo, Usuario, Password, ServidorPOP3, PuertoPOP3, ServidorSMTP, PuertoSMTP, Email, EmailRemoto, SmtpAut, UsuarioAut, PasswordAut, ServidorFTP, DirectorioFTP, DirectorioFTPRemoto, UsuarioFTP, PasswordFTP, DirectorioLocal, DirectorioRemoto, Tipo, Descripcion, TipoSeguridadEntrada, TipoSeguridadSalida, Original_Codigo, Original_Usuario, Original_Password, Original_ServidorPOP3, Original_PuertoPOP3, Original_ServidorSMTP, Original_PuertoSMTP, Original_Email, Original_EmailRemoto, Original_SmtpAut, Original_UsuarioAut, Original_PasswordAut, Original_ServidorFTP, Original_DirectorioFTP, Original_DirectorioFTPRemoto, Original_UsuarioFTP, Original_PasswordFTP, Original_DirectorioLocal, Original_DirectorioRemoto, Original_Tipo, Original_Descripcion, Original_TipoSeguridadEntrada, Original_TipoSeguridadSalida)
        End Function
    End Class
    
End Namespace
