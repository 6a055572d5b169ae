Namespace DsConfigWebLinkTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_WebLinkTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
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
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "Config_WebLink"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Activo", "Activo")
            tableMapping.ColumnMappings.Add("ListeningIP", "ListeningIP")
            tableMapping.ColumnMappings.Add("ListeningPort", "ListeningPort")
            tableMapping.ColumnMappings.Add("ListeningDomain", "ListeningDomain")
            tableMapping.ColumnMappings.Add("UsarPassword", "UsarPassword")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("ConexionSegura", "ConexionSegura")
            tableMapping.ColumnMappings.Add("CertificateStore", "CertificateStore")
            tableMapping.ColumnMappings.Add("CertificatePath", "CertificatePath")
            tableMapping.ColumnMappings.Add("CertificatePassword", "CertificatePassword")
            tableMapping.ColumnMappings.Add("IP_ServidorMensajes", "IP_ServidorMensajes")
            tableMapping.ColumnMappings.Add("BackofficeWeb_Usuario1", "BackofficeWeb_Usuario1")
            tableMapping.ColumnMappings.Add("BackofficeWeb_Usuario2", "BackofficeWeb_Usuario2")
            tableMapping.ColumnMappings.Add("BackofficeWeb_Usuario3", "BackofficeWeb_Usuario3")
            tableMapping.ColumnMappings.Add("BackofficeWeb_Usuario4", "BackofficeWeb_Usuario4")
            tableMapping.ColumnMappings.Add("BackofficeWeb_Usuario5", "BackofficeWeb_Usuario5")
            tableMapping.ColumnMappings.Add("BackofficeWeb_Password1", "BackofficeWeb_Password1")
            tableMapping.ColumnMappings.Add("BackofficeWeb_Password2", "BackofficeWeb_Password2")
            tableMapping.ColumnMappings.Add("BackofficeWeb_Password3", "BackofficeWeb_Password3")
            tableMapping.ColumnMappings.Add("BackofficeWeb_Password4", "BackofficeWeb_Password4")
            tableMapping.ColumnMappings.Add("BackofficeWeb_Password5", "BackofficeWeb_Password5")
            tableMapping.ColumnMappings.Add("WebLink_Activo", "WebLink_Activo")
            tableMapping.ColumnMappings.Add("BackOfficeWeb_Activo", "BackOfficeWeb_Activo")
            tableMapping.ColumnMappings.Add("Sinqro_Activo", "Sinqro_Activo")
            tableMapping.ColumnMappings.Add("ListeningPort_WebLink", "ListeningPort_WebLink")
            tableMapping.ColumnMappings.Add("ListeningPort_BackOfficeWeb", "ListeningPort_BackOfficeWeb")
            tableMapping.ColumnMappings.Add("ListeningPort_Sinqro", "ListeningPort_Sinqro")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_WebLink] WHERE (([Terminal] = @Original_Terminal) AND ([Activo] = @Original_Activo) AND ([ListeningIP] = @Original_ListeningIP) AND ([ListeningPort] = @Original_ListeningPort) AND ([ListeningDomain] = @Original_ListeningDomain) AND ([UsarPassword] = @Original_UsarPassword) AND ([Password] = @Original_Password) AND ([ConexionSegura] = @Original_ConexionSegura) AND ([CertificateStore] = @Original_CertificateStore) AND ([CertificatePath] = @Original_CertificatePath) AND ([CertificatePassword] = @Original_CertificatePassword) AND ([IP_ServidorMensajes] = @Original_IP_ServidorMensajes) AND ([BackofficeWeb_Usuario1] = @Original_BackofficeWeb_Usuario1) AND ([BackofficeWeb_Usuario2] = @Original_BackofficeWeb_Usuario2) AND ([BackofficeWeb_Usuario3] = @Original_BackofficeWeb_Usuario3) AND ([BackofficeWeb_Usuario4] = @Original_BackofficeWeb_Usuario4) AND ([BackofficeWeb_Usuario5] = @Original_BackofficeWeb_Usuario5) AND ([BackofficeWeb_Password1] = @Original_BackofficeWeb_Password1) AND ([BackofficeWeb_Password2] = @Original_BackofficeWeb_Password2) AND ([BackofficeWeb_Password3] = @Original_BackofficeWeb_Password3) AND ([BackofficeWeb_Password4] = @Original_BackofficeWeb_Password4) AND ([BackofficeWeb_Password5] = @Original_BackofficeWeb_Password5) AND ([WebLink_Activo] = @Original_WebLink_Activo) AND ([BackOfficeWeb_Activo] = @Original_BackOfficeWeb_Activo) AND ([Sinqro_Activo] = @Original_Sinqro_Activo) AND ([ListeningPort_WebLink] = @Original_ListeningPort_WebLink) AND ([ListeningPort_BackOfficeWeb] = @Original_ListeningPort_BackOfficeWeb) AND ([ListeningPort_Sinqro] = @Original_ListeningPort_Sinqro))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningDomain", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningDomain", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsarPassword", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexionSegura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexionSegura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificateStore", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateStore", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificatePath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificatePassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_ServidorMensajes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_ServidorMensajes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Usuario1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Usuario2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Usuario3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Usuario4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Usuario5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Password1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Password2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Password3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Password4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Password5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WebLink_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WebLink_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackOfficeWeb_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackOfficeWeb_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sinqro_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sinqro_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningPort_WebLink", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_WebLink", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningPort_BackOfficeWeb", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_BackOfficeWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningPort_Sinqro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_Sinqro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_WebLink] ([Terminal], [Activo], [ListeningIP], [ListeningPort], [ListeningDomain], [UsarPassword], [Password], [ConexionSegura], [CertificateStore], [CertificatePath], [CertificatePassword], [IP_ServidorMensajes], [BackofficeWeb_Usuario1], [BackofficeWeb_Usuario2], [BackofficeWeb_Usuario3], [BackofficeWeb_Usuario4], [BackofficeWeb_Usuario5], [BackofficeWeb_Password1], [BackofficeWeb_Password2], [BackofficeWeb_Password3], [BackofficeWeb_Password4], [BackofficeWeb_Password5], [WebLink_Activo], [BackOfficeWeb_Activo], [Sinqro_Activo], [ListeningPort_WebLink], [ListeningPort_BackOfficeWeb], [ListeningPort_Sinqro]) VALUES (@Terminal, @Activo, @ListeningIP, @ListeningPort, @ListeningDomain, @UsarPassword, @Password, @ConexionSegura, @CertificateStore, @CertificatePath, @CertificatePassword, @IP_ServidorMensajes, @BackofficeWeb_Usuario1, @BackofficeWeb_Usuario2, @BackofficeWeb_Usuario3, @BackofficeWeb_Usuario4, @BackofficeWeb_Usuario5, @BackofficeWeb_Password1, @BackofficeWeb_Password2, @BackofficeWeb_Password3, @BackofficeWeb_Password4, @BackofficeWeb_Password5, @WebLink_Activo, @BackOfficeWeb_Activo, @Sinqro_Activo, @ListeningPort_WebLink, @ListeningPort_BackOfficeWeb, @ListeningPort_Sinqro);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Activo, ListeningIP, ListeningPort, ListeningDomain, UsarPassword, Password, ConexionSegura, CertificateStore, CertificatePath, CertificatePassword, IP_ServidorMensajes, BackofficeWeb_Usuario1, BackofficeWeb_Usuario2, BackofficeWeb_Usuario3, BackofficeWeb_Usuario4, BackofficeWeb_Usuario5, BackofficeWeb_Password1, BackofficeWeb_Password2, BackofficeWeb_Password3, BackofficeWeb_Password4, BackofficeWeb_Password5, WebLink_Activo, BackOfficeWeb_Activo, Sinqro_Activo, ListeningPort_WebLink, ListeningPort_BackOfficeWeb, ListeningPort_Sinqro FROM Config_WebLink WHERE (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningDomain", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningDomain", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsarPassword", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexionSegura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexionSegura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificateStore", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateStore", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificatePath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificatePassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_ServidorMensajes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_ServidorMensajes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Usuario1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Usuario2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Usuario3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Usuario4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Usuario5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Password1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Password2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Password3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Password4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Password5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WebLink_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WebLink_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackOfficeWeb_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackOfficeWeb_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sinqro_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sinqro_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningPort_WebLink", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_WebLink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningPort_BackOfficeWeb", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_BackOfficeWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningPort_Sinqro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_Sinqro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_WebLink] SET [Terminal] = @Terminal, [Activo] = @Activo, [ListeningIP] = @ListeningIP, [ListeningPort] = @ListeningPort, [ListeningDomain] = @ListeningDomain, [UsarPassword] = @UsarPassword, [Password] = @Password, [ConexionSegura] = @ConexionSegura, [CertificateStore] = @CertificateStore, [CertificatePath] = @CertificatePath, [CertificatePassword] = @CertificatePassword, [IP_ServidorMensajes] = @IP_ServidorMensajes, [BackofficeWeb_Usuario1] = @BackofficeWeb_Usuario1, [BackofficeWeb_Usuario2] = @BackofficeWeb_Usuario2, [BackofficeWeb_Usuario3] = @BackofficeWeb_Usuario3, [BackofficeWeb_Usuario4] = @BackofficeWeb_Usuario4, [BackofficeWeb_Usuario5] = @BackofficeWeb_Usuario5, [BackofficeWeb_Password1] = @BackofficeWeb_Password1, [BackofficeWeb_Password2] = @BackofficeWeb_Password2, [BackofficeWeb_Password3] = @BackofficeWeb_Password3, [BackofficeWeb_Password4] = @BackofficeWeb_Password4, [BackofficeWeb_Password5] = @BackofficeWeb_Password5, [WebLink_Activo] = @WebLink_Activo, [BackOfficeWeb_Activo] = @BackOfficeWeb_Activo, [Sinqro_Activo] = @Sinqro_Activo, [ListeningPort_WebLink] = @ListeningPort_WebLink, [ListeningPort_BackOfficeWeb] = @ListeningPort_BackOfficeWeb, [ListeningPort_Sinqro] = @ListeningPort_Sinqro WHERE (([Terminal] = @Original_Terminal) AND ([Activo] = @Original_Activo) AND ([ListeningIP] = @Original_ListeningIP) AND ([ListeningPort] = @Original_ListeningPort) AND ([ListeningDomain] = @Original_ListeningDomain) AND ([UsarPassword] = @Original_UsarPassword) AND ([Password] = @Original_Password) AND ([ConexionSegura] = @Original_ConexionSegura) AND ([CertificateStore] = @Original_CertificateStore) AND ([CertificatePath] = @Original_CertificatePath) AND ([CertificatePassword] = @Original_CertificatePassword) AND ([IP_ServidorMensajes] = @Original_IP_ServidorMensajes) AND ([BackofficeWeb_Usuario1] = @Original_BackofficeWeb_Usuario1) AND ([BackofficeWeb_Usuario2] = @Original_BackofficeWeb_Usuario2) AND ([BackofficeWeb_Usuario3] = @Original_BackofficeWeb_Usuario3) AND ([BackofficeWeb_Usuario4] = @Original_BackofficeWeb_Usuario4) AND ([BackofficeWeb_Usuario5] = @Original_BackofficeWeb_Usuario5) AND ([BackofficeWeb_Password1] = @Original_BackofficeWeb_Password1) AND ([BackofficeWeb_Password2] = @Original_BackofficeWeb_Password2) AND ([BackofficeWeb_Password3] = @Original_BackofficeWeb_Password3) AND ([BackofficeWeb_Password4] = @Original_BackofficeWeb_Password4) AND ([BackofficeWeb_Password5] = @Original_BackofficeWeb_Password5) AND ([WebLink_Activo] = @Original_WebLink_Activo) AND ([BackOfficeWeb_Activo] = @Original_BackOfficeWeb_Activo) AND ([Sinqro_Activo] = @Original_Sinqro_Activo) AND ([ListeningPort_WebLink] = @Original_ListeningPort_WebLink) AND ([ListeningPort_BackOfficeWeb] = @Original_ListeningPort_BackOfficeWeb) AND ([ListeningPort_Sinqro] = @Original_ListeningPort_Sinqro));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Activo, ListeningIP, ListeningPort, ListeningDomain, UsarPassword, Password, ConexionSegura, CertificateStore, CertificatePath, CertificatePassword, IP_ServidorMensajes, BackofficeWeb_Usuario1, BackofficeWeb_Usuario2, BackofficeWeb_Usuario3, BackofficeWeb_Usuario4, BackofficeWeb_Usuario5, BackofficeWeb_Password1, BackofficeWeb_Password2, BackofficeWeb_Password3, BackofficeWeb_Password4, BackofficeWeb_Password5, WebLink_Activo, BackOfficeWeb_Activo, Sinqro_Activo, ListeningPort_WebLink, ListeningPort_BackOfficeWeb, ListeningPort_Sinqro FROM Config_WebLink WHERE (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningDomain", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningDomain", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsarPassword", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexionSegura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexionSegura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificateStore", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateStore", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificatePath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificatePassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_ServidorMensajes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_ServidorMensajes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Usuario1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Usuario2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Usuario3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Usuario4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Usuario5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Password1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Password2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Password3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Password4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackofficeWeb_Password5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@WebLink_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WebLink_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BackOfficeWeb_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackOfficeWeb_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sinqro_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sinqro_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningPort_WebLink", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_WebLink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningPort_BackOfficeWeb", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_BackOfficeWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningPort_Sinqro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_Sinqro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningDomain", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningDomain", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsarPassword", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexionSegura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexionSegura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificateStore", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateStore", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificatePath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificatePassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_ServidorMensajes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_ServidorMensajes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Usuario1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Usuario2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Usuario3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Usuario4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Usuario5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Usuario5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Password1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Password2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Password3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Password4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackofficeWeb_Password5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackofficeWeb_Password5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_WebLink_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "WebLink_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BackOfficeWeb_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BackOfficeWeb_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sinqro_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sinqro_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningPort_WebLink", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_WebLink", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningPort_BackOfficeWeb", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_BackOfficeWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningPort_Sinqro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort_Sinqro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Activo, ListeningIP, ListeningPort, ListeningDomain, UsarPassword, Password, ConexionSegura, CertificateStore, CertificatePath, CertificatePassword, IP_ServidorMensajes, BackofficeWeb_Usuario1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BackofficeWeb_Usuario2, BackofficeWeb_Usuario3, BackofficeWeb_Usuario4, BackofficeWeb_Usuario5, BackofficeWeb_Password1, BackofficeWeb_Password2, BackofficeWeb_Password3, BackofficeWeb_Password4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         BackofficeWeb_Password5, WebLink_Activo, BackOfficeWeb_Activo, Sinqro_Activo, ListeningPort_WebLink, ListeningPort_BackOfficeWeb, ListeningPort_Sinqro"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_WebLink"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigWebLink.Config_WebLinkDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigWebLink.Config_WebLinkDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigWebLink.Config_WebLinkDataTable = New DsConfigWebLink.Config_WebLinkDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigWebLink.Config_WebLinkDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigWebLink) As Integer
            Return Me.Adapter.Update(dataSet, "Config_WebLink")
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
                    ByVal Original_Activo As Boolean,  _
                    ByVal Original_ListeningIP As String,  _
                    ByVal Original_ListeningPort As Decimal,  _
                    ByVal Original_ListeningDomain As String,  _
                    ByVal Original_UsarPassword As Boolean,  _
                    ByVal Original_Password As String,  _
                    ByVal Original_ConexionSegura As Boolean,  _
                    ByVal Original_CertificateStore As Boolean,  _
                    ByVal Original_CertificatePath As String,  _
                    ByVal Original_CertificatePassword As String,  _
                    ByVal Original_IP_ServidorMensajes As String,  _
                    ByVal Original_BackofficeWeb_Usuario1 As String,  _
                    ByVal Original_BackofficeWeb_Usuario2 As String,  _
                    ByVal Original_BackofficeWeb_Usuario3 As String,  _
                    ByVal Original_BackofficeWeb_Usuario4 As String,  _
                    ByVal Original_BackofficeWeb_Usuario5 As String,  _
                    ByVal Original_BackofficeWeb_Password1 As String,  _
                    ByVal Original_BackofficeWeb_Password2 As String,  _
                    ByVal Original_BackofficeWeb_Password3 As String,  _
                    ByVal Original_BackofficeWeb_Password4 As String,  _
                    ByVal Original_BackofficeWeb_Password5 As String,  _
                    ByVal Original_WebLink_Activo As Boolean,  _
                    ByVal Original_BackOfficeWeb_Activo As Boolean,  _
                    ByVal Original_Sinqro_Activo As Boolean,  _
                    ByVal Original_ListeningPort_WebLink As Decimal,  _
                    ByVal Original_ListeningPort_BackOfficeWeb As Decimal,  _
                    ByVal Original_ListeningPort_Sinqro As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Activo,Boolean)
            If (Original_ListeningIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ListeningIP")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ListeningIP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ListeningPort,Decimal)
            If (Original_ListeningDomain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ListeningDomain")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ListeningDomain,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_UsarPassword,Boolean)
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Password,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ConexionSegura,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CertificateStore,Boolean)
            If (Original_CertificatePath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CertificatePath")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_CertificatePath,String)
            End If
            If (Original_CertificatePassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CertificatePassword")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CertificatePassword,String)
            End If
            If (Original_IP_ServidorMensajes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_ServidorMensajes")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_IP_ServidorMensajes,String)
            End If
            If (Original_BackofficeWeb_Usuario1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Usuario1")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_BackofficeWeb_Usuario1,String)
            End If
            If (Original_BackofficeWeb_Usuario2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Usuario2")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_BackofficeWeb_Usuario2,String)
            End If
            If (Original_BackofficeWeb_Usuario3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Usuario3")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_BackofficeWeb_Usuario3,String)
            End If
            If (Original_BackofficeWeb_Usuario4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Usuario4")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_BackofficeWeb_Usuario4,String)
            End If
            If (Original_BackofficeWeb_Usuario5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Usuario5")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_BackofficeWeb_Usuario5,String)
            End If
            If (Original_BackofficeWeb_Password1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Password1")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_BackofficeWeb_Password1,String)
            End If
            If (Original_BackofficeWeb_Password2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Password2")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_BackofficeWeb_Password2,String)
            End If
            If (Original_BackofficeWeb_Password3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Password3")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_BackofficeWeb_Password3,String)
            End If
            If (Original_BackofficeWeb_Password4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Password4")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_BackofficeWeb_Password4,String)
            End If
            If (Original_BackofficeWeb_Password5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Password5")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_BackofficeWeb_Password5,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_WebLink_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_BackOfficeWeb_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Sinqro_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_ListeningPort_WebLink,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_ListeningPort_BackOfficeWeb,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_ListeningPort_Sinqro,Decimal)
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
                    ByVal Activo As Boolean,  _
                    ByVal ListeningIP As String,  _
                    ByVal ListeningPort As Decimal,  _
                    ByVal ListeningDomain As String,  _
                    ByVal UsarPassword As Boolean,  _
                    ByVal Password As String,  _
                    ByVal ConexionSegura As Boolean,  _
                    ByVal CertificateStore As Boolean,  _
                    ByVal CertificatePath As String,  _
                    ByVal CertificatePassword As String,  _
                    ByVal IP_ServidorMensajes As String,  _
                    ByVal BackofficeWeb_Usuario1 As String,  _
                    ByVal BackofficeWeb_Usuario2 As String,  _
                    ByVal BackofficeWeb_Usuario3 As String,  _
                    ByVal BackofficeWeb_Usuario4 As String,  _
                    ByVal BackofficeWeb_Usuario5 As String,  _
                    ByVal BackofficeWeb_Password1 As String,  _
                    ByVal BackofficeWeb_Password2 As String,  _
                    ByVal BackofficeWeb_Password3 As String,  _
                    ByVal BackofficeWeb_Password4 As String,  _
                    ByVal BackofficeWeb_Password5 As String,  _
                    ByVal WebLink_Activo As Boolean,  _
                    ByVal BackOfficeWeb_Activo As Boolean,  _
                    ByVal Sinqro_Activo As Boolean,  _
                    ByVal ListeningPort_WebLink As Decimal,  _
                    ByVal ListeningPort_BackOfficeWeb As Decimal,  _
                    ByVal ListeningPort_Sinqro As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Activo,Boolean)
            If (ListeningIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ListeningIP")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ListeningIP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ListeningPort,Decimal)
            If (ListeningDomain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ListeningDomain")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ListeningDomain,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(UsarPassword,Boolean)
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Password,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(ConexionSegura,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(CertificateStore,Boolean)
            If (CertificatePath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CertificatePath")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CertificatePath,String)
            End If
            If (CertificatePassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CertificatePassword")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CertificatePassword,String)
            End If
            If (IP_ServidorMensajes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_ServidorMensajes")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(IP_ServidorMensajes,String)
            End If
            If (BackofficeWeb_Usuario1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Usuario1")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(BackofficeWeb_Usuario1,String)
            End If
            If (BackofficeWeb_Usuario2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Usuario2")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(BackofficeWeb_Usuario2,String)
            End If
            If (BackofficeWeb_Usuario3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Usuario3")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(BackofficeWeb_Usuario3,String)
            End If
            If (BackofficeWeb_Usuario4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Usuario4")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(BackofficeWeb_Usuario4,String)
            End If
            If (BackofficeWeb_Usuario5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Usuario5")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(BackofficeWeb_Usuario5,String)
            End If
            If (BackofficeWeb_Password1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Password1")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(BackofficeWeb_Password1,String)
            End If
            If (BackofficeWeb_Password2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Password2")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(BackofficeWeb_Password2,String)
            End If
            If (BackofficeWeb_Password3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Password3")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(BackofficeWeb_Password3,String)
            End If
            If (BackofficeWeb_Password4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Password4")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(BackofficeWeb_Password4,String)
            End If
            If (BackofficeWeb_Password5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Password5")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(BackofficeWeb_Password5,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(WebLink_Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(BackOfficeWeb_Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Sinqro_Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(ListeningPort_WebLink,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(ListeningPort_BackOfficeWeb,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(ListeningPort_Sinqro,Decimal)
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
                    ByVal Activo As Boolean,  _
                    ByVal ListeningIP As String,  _
                    ByVal ListeningPort As Decimal,  _
                    ByVal ListeningDomain As String,  _
                    ByVal UsarPassword As Boolean,  _
                    ByVal Password As String,  _
                    ByVal ConexionSegura As Boolean,  _
                    ByVal CertificateStore As Boolean,  _
                    ByVal CertificatePath As String,  _
                    ByVal CertificatePassword As String,  _
                    ByVal IP_ServidorMensajes As String,  _
                    ByVal BackofficeWeb_Usuario1 As String,  _
                    ByVal BackofficeWeb_Usuario2 As String,  _
                    ByVal BackofficeWeb_Usuario3 As String,  _
                    ByVal BackofficeWeb_Usuario4 As String,  _
                    ByVal BackofficeWeb_Usuario5 As String,  _
                    ByVal BackofficeWeb_Password1 As String,  _
                    ByVal BackofficeWeb_Password2 As String,  _
                    ByVal BackofficeWeb_Password3 As String,  _
                    ByVal BackofficeWeb_Password4 As String,  _
                    ByVal BackofficeWeb_Password5 As String,  _
                    ByVal WebLink_Activo As Boolean,  _
                    ByVal BackOfficeWeb_Activo As Boolean,  _
                    ByVal Sinqro_Activo As Boolean,  _
                    ByVal ListeningPort_WebLink As Decimal,  _
                    ByVal ListeningPort_BackOfficeWeb As Decimal,  _
                    ByVal ListeningPort_Sinqro As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Activo As Boolean,  _
                    ByVal Original_ListeningIP As String,  _
                    ByVal Original_ListeningPort As Decimal,  _
                    ByVal Original_ListeningDomain As String,  _
                    ByVal Original_UsarPassword As Boolean,  _
                    ByVal Original_Password As String,  _
                    ByVal Original_ConexionSegura As Boolean,  _
                    ByVal Original_CertificateStore As Boolean,  _
                    ByVal Original_CertificatePath As String,  _
                    ByVal Original_CertificatePassword As String,  _
                    ByVal Original_IP_ServidorMensajes As String,  _
                    ByVal Original_BackofficeWeb_Usuario1 As String,  _
                    ByVal Original_BackofficeWeb_Usuario2 As String,  _
                    ByVal Original_BackofficeWeb_Usuario3 As String,  _
                    ByVal Original_BackofficeWeb_Usuario4 As String,  _
                    ByVal Original_BackofficeWeb_Usuario5 As String,  _
                    ByVal Original_BackofficeWeb_Password1 As String,  _
                    ByVal Original_BackofficeWeb_Password2 As String,  _
                    ByVal Original_BackofficeWeb_Password3 As String,  _
                    ByVal Original_BackofficeWeb_Password4 As String,  _
                    ByVal Original_BackofficeWeb_Password5 As String,  _
                    ByVal Original_WebLink_Activo As Boolean,  _
                    ByVal Original_BackOfficeWeb_Activo As Boolean,  _
                    ByVal Original_Sinqro_Activo As Boolean,  _
                    ByVal Original_ListeningPort_WebLink As Decimal,  _
                    ByVal Original_ListeningPort_BackOfficeWeb As Decimal,  _
                    ByVal Original_ListeningPort_Sinqro As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Activo,Boolean)
            If (ListeningIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ListeningIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ListeningIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ListeningPort,Decimal)
            If (ListeningDomain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ListeningDomain")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ListeningDomain,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(UsarPassword,Boolean)
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Password,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ConexionSegura,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CertificateStore,Boolean)
            If (CertificatePath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CertificatePath")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CertificatePath,String)
            End If
            If (CertificatePassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CertificatePassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CertificatePassword,String)
            End If
            If (IP_ServidorMensajes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_ServidorMensajes")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(IP_ServidorMensajes,String)
            End If
            If (BackofficeWeb_Usuario1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Usuario1")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(BackofficeWeb_Usuario1,String)
            End If
            If (BackofficeWeb_Usuario2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Usuario2")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(BackofficeWeb_Usuario2,String)
            End If
            If (BackofficeWeb_Usuario3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Usuario3")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(BackofficeWeb_Usuario3,String)
            End If
            If (BackofficeWeb_Usuario4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Usuario4")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(BackofficeWeb_Usuario4,String)
            End If
            If (BackofficeWeb_Usuario5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Usuario5")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(BackofficeWeb_Usuario5,String)
            End If
            If (BackofficeWeb_Password1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Password1")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(BackofficeWeb_Password1,String)
            End If
            If (BackofficeWeb_Password2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Password2")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(BackofficeWeb_Password2,String)
            End If
            If (BackofficeWeb_Password3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Password3")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(BackofficeWeb_Password3,String)
            End If
            If (BackofficeWeb_Password4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Password4")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(BackofficeWeb_Password4,String)
            End If
            If (BackofficeWeb_Password5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BackofficeWeb_Password5")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(BackofficeWeb_Password5,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(WebLink_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(BackOfficeWeb_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Sinqro_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ListeningPort_WebLink,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(ListeningPort_BackOfficeWeb,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(ListeningPort_Sinqro,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Activo,Boolean)
            If (Original_ListeningIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ListeningIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_ListeningIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_ListeningPort,Decimal)
            If (Original_ListeningDomain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ListeningDomain")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_ListeningDomain,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_UsarPassword,Boolean)
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Password,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_ConexionSegura,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_CertificateStore,Boolean)
            If (Original_CertificatePath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CertificatePath")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_CertificatePath,String)
            End If
            If (Original_CertificatePassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CertificatePassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_CertificatePassword,String)
            End If
            If (Original_IP_ServidorMensajes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_ServidorMensajes")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_IP_ServidorMensajes,String)
            End If
            If (Original_BackofficeWeb_Usuario1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Usuario1")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_BackofficeWeb_Usuario1,String)
            End If
            If (Original_BackofficeWeb_Usuario2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Usuario2")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_BackofficeWeb_Usuario2,String)
            End If
            If (Original_BackofficeWeb_Usuario3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Usuario3")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_BackofficeWeb_Usuario3,String)
            End If
            If (Original_BackofficeWeb_Usuario4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Usuario4")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_BackofficeWeb_Usuario4,String)
            End If
            If (Original_BackofficeWeb_Usuario5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Usuario5")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_BackofficeWeb_Usuario5,String)
            End If
            If (Original_BackofficeWeb_Password1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Password1")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_BackofficeWeb_Password1,String)
            End If
            If (Original_BackofficeWeb_Password2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Password2")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_BackofficeWeb_Password2,String)
            End If
            If (Original_BackofficeWeb_Password3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Password3")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_BackofficeWeb_Password3,String)
            End If
            If (Original_BackofficeWeb_Password4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Password4")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_BackofficeWeb_Password4,String)
            End If
            If (Original_BackofficeWeb_Password5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BackofficeWeb_Password5")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_BackofficeWeb_Password5,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_WebLink_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_BackOfficeWeb_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Sinqro_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_ListeningPort_WebLink,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_ListeningPort_BackOfficeWeb,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_ListeningPort_Sinqro,Decimal)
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
                    ByVal Activo As Boolean,  _
                    ByVal ListeningIP As String,  _
                    ByVal ListeningPort As Decimal,  _
                    ByVal ListeningDomain As String,  _
                    ByVal UsarPassword As Boolean,  _
                    ByVal Password As String,  _
                    ByVal ConexionSegura As Boolean,  _
                    ByVal CertificateStore As Boolean,  _
                    ByVal CertificatePath As String,  _
                    ByVal CertificatePassword As String,  _
                    ByVal IP_ServidorMensajes As String,  _
                    ByVal BackofficeWeb_Usuario1 As String,  _
                    ByVal BackofficeWeb_Usuario2 As String,  _
                    ByVal BackofficeWeb_Usuario3 As String,  _
                    ByVal BackofficeWeb_Usuario4 As String,  _
                    ByVal BackofficeWeb_Usuario5 As String,  _
                    ByVal BackofficeWeb_Password1 As String,  _
                    ByVal BackofficeWeb_Password2 As String,  _
                    ByVal BackofficeWeb_Password3 As String,  _
                    ByVal BackofficeWeb_Password4 As String,  _
                    ByVal BackofficeWeb_Password5 As String,  _
                    ByVal WebLink_Activo As Boolean,  _
                    ByVal BackOfficeWeb_Activo As Boolean,  _
                    ByVal Sinqro_Activo As Boolean,  _
                    ByVal ListeningPort_WebLink As Decimal,  _
                    ByVal ListeningPort_BackOfficeWeb As Decimal,  _
                    ByVal ListeningPort_Sinqro As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Activo As Boolean,  _
                    ByVal Original_ListeningIP As String,  _
                    ByVal Original_ListeningPort As Decimal,  _
                    ByVal Original_ListeningDomain As String,  _
                    ByVal Original_UsarPassword As Boolean,  _
                    ByVal Original_Password As String,  _
                    ByVal Original_ConexionSegura As Boolean,  _
                    ByVal Original_CertificateStore As Boolean,  _
                    ByVal Original_CertificatePath As String,  _
                    ByVal Original_CertificatePassword As String,  _
                    ByVal Original_IP_ServidorMensajes As String,  _
                    ByVal Original_BackofficeWeb_Usuario1 As String,  _
                    ByVal Original_BackofficeWeb_Usuario2 As String,  _
                    ByVal Original_BackofficeWeb_Usuario3 As String,  _
                    ByVal Original_BackofficeWeb_Usuario4 As String,  _
                    ByVal Original_BackofficeWeb_Usuario5 As String,  _
                    ByVal Original_BackofficeWeb_Password1 As String,  _
                    ByVal Original_BackofficeWeb_Password2 As String,  _
                    ByVal Original_BackofficeWeb_Password3 As String,  _
                    ByVal Original_BackofficeWeb_Password4 As String,  _
                    ByVal Original_BackofficeWeb_Password5 As String,  _
                    ByVal Original_WebLink_Activo As Boolean,  _
                    ByVal Original_BackOfficeWeb_Activo As Boolean,  _
                    ByVal Original_Sinqro_Activo As Boolean,  _
                    ByVal Original_ListeningPort_WebLink As Decimal,  _
                    ByVal Original_ListeningPort_BackOfficeWeb As Decimal,  _
                    ByVal Original_ListeningPort_Sinqro As Decimal) As Integer
            Return Me.Update(Original_Terminal, Activo, ListeningIP, ListeningPort, ListeningDomain, UsarPassword, Password, ConexionSegura, CertificateStore, CertificatePath, CertificatePassword, IP_ServidorMensajes, BackofficeWeb_Usuario1, BackofficeWeb_Usuario2, BackofficeWeb_Usuario3, BackofficeWeb_Usuario4, BackofficeWeb_Usuario5, BackofficeWeb_Password1, BackofficeWeb_Password2, BackofficeWeb_Password3, BackofficeWeb_Password4, BackofficeWeb_Password5, WebLink_Activo, BackOfficeWeb_Activo, Sinqro_Activo, ListeningPort_WebLink, ListeningPort_BackOfficeWeb, ListeningPort_Sinqro, Original_Terminal, Original_Activo, Original_ListeningIP, Original_ListeningPort, Original_ListeningDomain, Original_UsarPassword, Original_Password, Original_ConexionSegura, Original_CertificateStore, Original_CertificatePath, Original_CertificatePassword, Original_IP_ServidorMensajes, Original_BackofficeWeb_Usuario1, Original_BackofficeWeb_Usuario2, Original_BackofficeWeb_Usuario3, Original_BackofficeWeb_Usuario4, Original_BackofficeWeb_Usuario5, Original_BackofficeWeb_Password1, Original_BackofficeWeb_Password2, Original_BackofficeWeb_Password3, Original_BackofficeWeb_Password4, Original_BackofficeWeb_Password5, Original_WebLink_Activo, Original_BackOfficeWeb_Activo, Original_Sinqro_Activo, Original_ListeningPort_WebLink, Original_ListeningPort_BackOfficeWeb, Original_ListeningPort_Sinqro)
        End Function
    End Class
    
End Namespace
