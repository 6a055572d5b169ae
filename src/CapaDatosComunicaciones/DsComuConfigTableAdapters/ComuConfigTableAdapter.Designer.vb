Namespace DsComuConfigTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ComuConfigTableAdapter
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
            tableMapping.DataSetTable = "ComuConfig"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Usuario", "Usuario")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("ServidorPop3", "ServidorPop3")
            tableMapping.ColumnMappings.Add("PuertoPop3", "PuertoPop3")
            tableMapping.ColumnMappings.Add("ServidorSmtp", "ServidorSmtp")
            tableMapping.ColumnMappings.Add("PuertoSmtp", "PuertoSmtp")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("UsuarioAut", "UsuarioAut")
            tableMapping.ColumnMappings.Add("PasswordAut", "PasswordAut")
            tableMapping.ColumnMappings.Add("ServidorFtp", "ServidorFtp")
            tableMapping.ColumnMappings.Add("DirectorioFtp", "DirectorioFtp")
            tableMapping.ColumnMappings.Add("SmtpAut", "SmtpAut")
            tableMapping.ColumnMappings.Add("DirectorioLocal", "DirectorioLocal")
            tableMapping.ColumnMappings.Add("EmailRemoto", "EmailRemoto")
            tableMapping.ColumnMappings.Add("DirectorioFtpRemoto", "DirectorioFtpRemoto")
            tableMapping.ColumnMappings.Add("UsuarioFtp", "UsuarioFtp")
            tableMapping.ColumnMappings.Add("PasswordFtp", "PasswordFtp")
            tableMapping.ColumnMappings.Add("TipoSeguridadEntrada", "TipoSeguridadEntrada")
            tableMapping.ColumnMappings.Add("TipoSeguridadSalida", "TipoSeguridadSalida")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ComuConfig] WHERE (([Codigo] = @Original_Codigo) AND ([Tipo] = @Ori"& _ 
                "ginal_Tipo) AND ([Descripcion] = @Original_Descripcion) AND ([Usuario] = @Origin"& _ 
                "al_Usuario) AND ([Password] = @Original_Password) AND ([ServidorPop3] = @Origina"& _ 
                "l_ServidorPop3) AND ([PuertoPop3] = @Original_PuertoPop3) AND ([ServidorSmtp] = "& _ 
                "@Original_ServidorSmtp) AND ([PuertoSmtp] = @Original_PuertoSmtp) AND ([Email] ="& _ 
                " @Original_Email) AND ([UsuarioAut] = @Original_UsuarioAut) AND ([PasswordAut] ="& _ 
                " @Original_PasswordAut) AND ([ServidorFtp] = @Original_ServidorFtp) AND ([Direct"& _ 
                "orioFtp] = @Original_DirectorioFtp) AND ([SmtpAut] = @Original_SmtpAut) AND ([Di"& _ 
                "rectorioLocal] = @Original_DirectorioLocal) AND ([DirectorioFtpRemoto] = @Origin"& _ 
                "al_DirectorioFtpRemoto) AND ([EmailRemoto] = @Original_EmailRemoto) AND ([Passwo"& _ 
                "rdFtp] = @Original_PasswordFtp) AND ([UsuarioFtp] = @Original_UsuarioFtp) AND (["& _ 
                "TipoSeguridadEntrada] = @Original_TipoSeguridadEntrada) AND ([TipoSeguridadSalid"& _ 
                "a] = @Original_TipoSeguridadSalida))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorPop3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorPop3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoPop3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPop3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorSmtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSmtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoSmtp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoSmtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorFtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmtpAut", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SmtpAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioLocal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioLocal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioFtpRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFtpRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EmailRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordFtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioFtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoSeguridadEntrada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadEntrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoSeguridadSalida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadSalida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ComuConfig] ([Codigo], [Tipo], [Descripcion], [Usuario], [Password]"& _ 
                ", [ServidorPop3], [PuertoPop3], [ServidorSmtp], [PuertoSmtp], [Email], [UsuarioA"& _ 
                "ut], [PasswordAut], [ServidorFtp], [DirectorioFtp], [SmtpAut], [DirectorioLocal]"& _ 
                ", [DirectorioFtpRemoto], [EmailRemoto], [PasswordFtp], [UsuarioFtp], [TipoSeguri"& _ 
                "dadEntrada], [TipoSeguridadSalida]) VALUES (@Codigo, @Tipo, @Descripcion, @Usuar"& _ 
                "io, @Password, @ServidorPop3, @PuertoPop3, @ServidorSmtp, @PuertoSmtp, @Email, @"& _ 
                "UsuarioAut, @PasswordAut, @ServidorFtp, @DirectorioFtp, @SmtpAut, @DirectorioLoc"& _ 
                "al, @DirectorioFtpRemoto, @EmailRemoto, @PasswordFtp, @UsuarioFtp, @TipoSeguridad"& _ 
                "Entrada, @TipoSeguridadSalida);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Tipo, Descripcion, Usuar"& _ 
                "io, Password, ServidorPop3, PuertoPop3, ServidorSmtp, PuertoSmtp, Email, UsuarioA"& _ 
                "ut, PasswordAut, ServidorFtp, DirectorioFtp, SmtpAut, DirectorioLocal, Directori"& _ 
                "oFtpRemoto, EmailRemoto, PasswordFtp, UsuarioFtp, TipoSeguridadEntrada, TipoSegur"& _ 
                "idadSalida FROM ComuConfig WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorPop3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorPop3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoPop3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPop3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorSmtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSmtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoSmtp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoSmtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorFtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmtpAut", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SmtpAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioLocal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioLocal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioFtpRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFtpRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordFtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioFtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoSeguridadEntrada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadEntrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoSeguridadSalida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadSalida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ComuConfig] SET [Codigo] = @Codigo, [Tipo] = @Tipo, [Descripcion] = @Desc"& _ 
                "ripcion, [Usuario] = @Usuario, [Password] = @Password, [ServidorPop3] = @Servido"& _ 
                "rPop3, [PuertoPop3] = @PuertoPop3, [ServidorSmtp] = @ServidorSmtp, [PuertoSmtp] ="& _ 
                " @PuertoSmtp, [Email] = @Email, [UsuarioAut] = @UsuarioAut, [PasswordAut] = @Pas"& _ 
                "swordAut, [ServidorFtp] = @ServidorFtp, [DirectorioFtp] = @DirectorioFtp, [SmtpA"& _ 
                "ut] = @SmtpAut, [DirectorioLocal] = @DirectorioLocal, [DirectorioFtpRemoto] = @D"& _ 
                "irectorioFtpRemoto, [EmailRemoto] = @EmailRemoto, [PasswordFtp] = @PasswordFtp, "& _ 
                "[UsuarioFtp] = @UsuarioFtp, [TipoSeguridadEntrada] = @TipoSeguridadEntrada, [Tip"& _ 
                "oSeguridadSalida] = @TipoSeguridadSalida WHERE (([Codigo] = @Original_Codigo) AN"& _ 
                "D ([Tipo] = @Original_Tipo) AND ([Descripcion] = @Original_Descripcion) AND ([Us"& _ 
                "uario] = @Original_Usuario) AND ([Password] = @Original_Password) AND ([Servidor"& _ 
                "Pop3] = @Original_ServidorPop3) AND ([PuertoPop3] = @Original_PuertoPop3) AND (["& _ 
                "ServidorSmtp] = @Original_ServidorSmtp) AND ([PuertoSmtp] = @Original_PuertoSmtp"& _ 
                ") AND ([Email] = @Original_Email) AND ([UsuarioAut] = @Original_UsuarioAut) AND "& _ 
                "([PasswordAut] = @Original_PasswordAut) AND ([ServidorFtp] = @Original_ServidorF"& _ 
                "tp) AND ([DirectorioFtp] = @Original_DirectorioFtp) AND ([SmtpAut] = @Original_S"& _ 
                "mtpAut) AND ([DirectorioLocal] = @Original_DirectorioLocal) AND ([DirectorioFtpR"& _ 
                "emoto] = @Original_DirectorioFtpRemoto) AND ([EmailRemoto] = @Original_EmailRemo"& _ 
                "to) AND ([PasswordFtp] = @Original_PasswordFtp) AND ([UsuarioFtp] = @Original_Us"& _ 
                "uarioFtp) AND ([TipoSeguridadEntrada] = @Original_TipoSeguridadEntrada) AND ([Ti"& _ 
                "poSeguridadSalida] = @Original_TipoSeguridadSalida));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, T"& _ 
                "ipo, Descripcion, Usuario, Password, ServidorPop3, PuertoPop3, ServidorSmtp, Pue"& _ 
                "rtoSmtp, Email, UsuarioAut, PasswordAut, ServidorFtp, DirectorioFtp, SmtpAut, Di"& _ 
                "rectorioLocal, DirectorioFtpRemoto, EmailRemoto, PasswordFtp, UsuarioFtp, TipoSe"& _ 
                "guridadEntrada, TipoSeguridadSalida FROM ComuConfig WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorPop3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorPop3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoPop3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPop3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorSmtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSmtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoSmtp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoSmtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorFtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmtpAut", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SmtpAut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioLocal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioLocal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DirectorioFtpRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFtpRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmailRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailRemoto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordFtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioFtp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoSeguridadEntrada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadEntrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoSeguridadSalida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoSeguridadSalida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorPop3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorPop3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoPop3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPop3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorSmtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSmtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoSmtp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoSmtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordAut", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorFtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SmtpAut", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SmtpAut", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioLocal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioLocal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DirectorioFtpRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DirectorioFtpRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EmailRemoto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmailRemoto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordFtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioFtp", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioFtp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Tipo, Descripcion, Usuario, Password, ServidorPop3, PuertoPo"& _ 
                "p3, ServidorSmtp, PuertoSmtp, Email, UsuarioAut, PasswordAut, ServidorFtp, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "   DirectorioFtp, SmtpAut, DirectorioLocal, DirectorioFtpRemoto, EmailRemoto, Pas"& _ 
                "swordFtp, UsuarioFtp, TipoSeguridadEntrada, TipoSeguridadSalida"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "         ComuConfig"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As DsComuConfig.ComuConfigDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As DsComuConfig.ComuConfigDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsComuConfig.ComuConfigDataTable = New DsComuConfig.ComuConfigDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As DsComuConfig.ComuConfigDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As DsComuConfig) As Integer
            Return Me.Adapter.Update(dataSet, "ComuConfig")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Usuario As String, ByVal Original_Password As String, ByVal Original_ServidorPop3 As String, ByVal Original_PuertoPop3 As Decimal, ByVal Original_ServidorSmtp As String, ByVal Original_PuertoSmtp As Decimal, ByVal Original_Email As String, ByVal Original_UsuarioAut As String, ByVal Original_PasswordAut As String, ByVal Original_ServidorFtp As String, ByVal Original_DirectorioFtp As String, ByVal Original_SmtpAut As Decimal, ByVal Original_DirectorioLocal As String, ByVal Original_DirectorioFtpRemoto As String, ByVal Original_EmailRemoto As String, ByVal Original_PasswordFtp As String, ByVal Original_UsuarioFtp As String, ByVal Original_TipoSeguridadEntrada As Decimal, ByVal Original_TipoSeguridadSalida As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Tipo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Descripcion,String)
            End If
            If (Original_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Usuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Usuario,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Password,String)
            End If
            If (Original_ServidorPop3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorPop3")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ServidorPop3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PuertoPop3,Decimal)
            If (Original_ServidorSmtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorSmtp")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ServidorSmtp,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PuertoSmtp,Decimal)
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Email,String)
            End If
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
            If (Original_ServidorFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorFtp")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ServidorFtp,String)
            End If
            If (Original_DirectorioFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioFtp")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_DirectorioFtp,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_SmtpAut,Decimal)
            If (Original_DirectorioLocal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioLocal")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_DirectorioLocal,String)
            End If
            If (Original_DirectorioFtpRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioFtpRemoto")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_DirectorioFtpRemoto,String)
            End If
            If (Original_EmailRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmailRemoto")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_EmailRemoto,String)
            End If
            If (Original_PasswordFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordFtp")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_PasswordFtp,String)
            End If
            If (Original_UsuarioFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioFtp")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_UsuarioFtp,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_TipoSeguridadEntrada,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_TipoSeguridadSalida,Decimal)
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
        Public Overridable Overloads Function Insert(ByVal Codigo As Decimal, ByVal Tipo As Decimal, ByVal Descripcion As String, ByVal Usuario As String, ByVal Password As String, ByVal ServidorPop3 As String, ByVal PuertoPop3 As Decimal, ByVal ServidorSmtp As String, ByVal PuertoSmtp As Decimal, ByVal Email As String, ByVal UsuarioAut As String, ByVal PasswordAut As String, ByVal ServidorFtp As String, ByVal DirectorioFtp As String, ByVal SmtpAut As Decimal, ByVal DirectorioLocal As String, ByVal DirectorioFtpRemoto As String, ByVal EmailRemoto As String, ByVal PasswordFtp As String, ByVal UsuarioFtp As String, ByVal TipoSeguridadEntrada As Decimal, ByVal TipoSeguridadSalida As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Tipo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Descripcion,String)
            End If
            If (Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Usuario")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Usuario,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Password,String)
            End If
            If (ServidorPop3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorPop3")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ServidorPop3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(PuertoPop3,Decimal)
            If (ServidorSmtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorSmtp")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ServidorSmtp,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(PuertoSmtp,Decimal)
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Email,String)
            End If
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
            If (ServidorFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorFtp")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ServidorFtp,String)
            End If
            If (DirectorioFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioFtp")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(DirectorioFtp,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(SmtpAut,Decimal)
            If (DirectorioLocal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioLocal")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DirectorioLocal,String)
            End If
            If (DirectorioFtpRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioFtpRemoto")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DirectorioFtpRemoto,String)
            End If
            If (EmailRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmailRemoto")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(EmailRemoto,String)
            End If
            If (PasswordFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordFtp")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(PasswordFtp,String)
            End If
            If (UsuarioFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioFtp")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(UsuarioFtp,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(TipoSeguridadEntrada,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(TipoSeguridadSalida,Decimal)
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
        Public Overridable Overloads Function Update(ByVal Codigo As Decimal, ByVal Tipo As Decimal, ByVal Descripcion As String, ByVal Usuario As String, ByVal Password As String, ByVal ServidorPop3 As String, ByVal PuertoPop3 As Decimal, ByVal ServidorSmtp As String, ByVal PuertoSmtp As Decimal, ByVal Email As String, ByVal UsuarioAut As String, ByVal PasswordAut As String, ByVal ServidorFtp As String, ByVal DirectorioFtp As String, ByVal SmtpAut As Decimal, ByVal DirectorioLocal As String, ByVal DirectorioFtpRemoto As String, ByVal EmailRemoto As String, ByVal PasswordFtp As String, ByVal UsuarioFtp As String, ByVal TipoSeguridadEntrada As Decimal, ByVal TipoSeguridadSalida As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Usuario As String, ByVal Original_Password As String, ByVal Original_ServidorPop3 As String, ByVal Original_PuertoPop3 As Decimal, ByVal Original_ServidorSmtp As String, ByVal Original_PuertoSmtp As Decimal, ByVal Original_Email As String, ByVal Original_UsuarioAut As String, ByVal Original_PasswordAut As String, ByVal Original_ServidorFtp As String, ByVal Original_DirectorioFtp As String, ByVal Original_SmtpAut As Decimal, ByVal Original_DirectorioLocal As String, ByVal Original_DirectorioFtpRemoto As String, ByVal Original_EmailRemoto As String, ByVal Original_PasswordFtp As String, ByVal Original_UsuarioFtp As String, ByVal Original_TipoSeguridadEntrada As Decimal, ByVal Original_TipoSeguridadSalida As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Tipo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Descripcion,String)
            End If
            If (Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Usuario,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Password,String)
            End If
            If (ServidorPop3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorPop3")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ServidorPop3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PuertoPop3,Decimal)
            If (ServidorSmtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorSmtp")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ServidorSmtp,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PuertoSmtp,Decimal)
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Email,String)
            End If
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
            If (ServidorFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ServidorFtp")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ServidorFtp,String)
            End If
            If (DirectorioFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioFtp")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(DirectorioFtp,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SmtpAut,Decimal)
            If (DirectorioLocal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioLocal")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(DirectorioLocal,String)
            End If
            If (DirectorioFtpRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DirectorioFtpRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DirectorioFtpRemoto,String)
            End If
            If (EmailRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EmailRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(EmailRemoto,String)
            End If
            If (PasswordFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PasswordFtp")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(PasswordFtp,String)
            End If
            If (UsuarioFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UsuarioFtp")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(UsuarioFtp,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(TipoSeguridadEntrada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TipoSeguridadSalida,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Tipo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Descripcion,String)
            End If
            If (Original_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Usuario,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Password,String)
            End If
            If (Original_ServidorPop3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorPop3")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_ServidorPop3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_PuertoPop3,Decimal)
            If (Original_ServidorSmtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorSmtp")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_ServidorSmtp,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_PuertoSmtp,Decimal)
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Email,String)
            End If
            If (Original_UsuarioAut Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioAut")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_UsuarioAut,String)
            End If
            If (Original_PasswordAut Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordAut")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_PasswordAut,String)
            End If
            If (Original_ServidorFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ServidorFtp")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_ServidorFtp,String)
            End If
            If (Original_DirectorioFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioFtp")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_DirectorioFtp,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_SmtpAut,Decimal)
            If (Original_DirectorioLocal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioLocal")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_DirectorioLocal,String)
            End If
            If (Original_DirectorioFtpRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DirectorioFtpRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_DirectorioFtpRemoto,String)
            End If
            If (Original_EmailRemoto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EmailRemoto")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_EmailRemoto,String)
            End If
            If (Original_PasswordFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PasswordFtp")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_PasswordFtp,String)
            End If
            If (Original_UsuarioFtp Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UsuarioFtp")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_UsuarioFtp,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_TipoSeguridadEntrada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_TipoSeguridadSalida,Decimal)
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
        Public Overridable Overloads Function Update(ByVal Tipo As Decimal, ByVal Descripcion As String, ByVal Usuario As String, ByVal Password As String, ByVal ServidorPop3 As String, ByVal PuertoPop3 As Decimal, ByVal ServidorSmtp As String, ByVal PuertoSmtp As Decimal, ByVal Email As String, ByVal UsuarioAut As String, ByVal PasswordAut As String, ByVal ServidorFtp As String, ByVal DirectorioFtp As String, ByVal SmtpAut As Decimal, ByVal DirectorioLocal As String, ByVal DirectorioFtpRemoto As String, ByVal EmailRemoto As String, ByVal PasswordFtp As String, ByVal UsuarioFtp As String, ByVal TipoSeguridadEntrada As Decimal, ByVal TipoSeguridadSalida As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Usuario As String, ByVal Original_Password As String, ByVal Original_ServidorPop3 As String, ByVal Original_PuertoPop3 As Decimal, ByVal Original_ServidorSmtp As String, ByVal Original_PuertoSmtp As Decimal, ByVal Original_Email As String, ByVal Original_UsuarioAut As String, ByVal Original_PasswordAut As String, ByVal Original_ServidorFtp As String, ByVal Original_DirectorioFtp As String, ByVal Original_SmtpAut As Decimal, ByVal Original_DirectorioLocal As String, ByVal Original_DirectorioFtpRemoto As String, ByVal Original_EmailRemoto As String, ByVal Original_PasswordFtp As String, ByVal Original_UsuarioFtp As String, ByVal Original_TipoSeguridadEntrada As Decimal, ByVal Original_TipoSeguridadSalida As Decimal) As Integer
            Return Me.Update(Original_Codigo, Tipo, Descripcion, Usuario, Password, ServidorPop3, PuertoPop3, ServidorSmtp, PuertoSmtp, Email, UsuarioAut, PasswordAut, ServidorFtp, DirectorioFtp, SmtpAut, DirectorioLocal, DirectorioFtpRemoto, EmailRemoto, PasswordFtp, UsuarioFtp, TipoSeguridadEntrada, TipoSeguridadSalida, Original_Codigo, Original_Tipo, Original_Descripcion, Original_Usuario, Original_Password, Original_ServidorPop3, Original_PuertoPop3, Original_ServidorSmtp, Original_PuertoSmtp, Original_Email, Original_UsuarioAut, Original_PasswordAut, Original_ServidorFtp, Original_DirectorioFtp, Original_SmtpAut, Original_DirectorioLocal, Original_DirectorioFtpRemoto, Original_EmailRemoto, Original_PasswordFtp, Original_UsuarioFtp, Original_TipoSeguridadEntrada, Original_TipoSeguridadSalida)
        End Function
    End Class
    
End Namespace
