Option Strict Off
Option Explicit On

Namespace DsConfigWebServiceTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_WebService_ServidoresTableAdapter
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
            tableMapping.DataSetTable = "Config_WebService_Servidores"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("LineaServidor", "LineaServidor")
            tableMapping.ColumnMappings.Add("Activo", "Activo")
            tableMapping.ColumnMappings.Add("TipoServicio", "TipoServicio")
            tableMapping.ColumnMappings.Add("ListeningIP", "ListeningIP")
            tableMapping.ColumnMappings.Add("ListeningPort", "ListeningPort")
            tableMapping.ColumnMappings.Add("ConexionSegura", "ConexionSegura")
            tableMapping.ColumnMappings.Add("CertificateStore", "CertificateStore")
            tableMapping.ColumnMappings.Add("CertificatePath", "CertificatePath")
            tableMapping.ColumnMappings.Add("CertificatePassword", "CertificatePassword")
            tableMapping.ColumnMappings.Add("CertificateDomain", "CertificateDomain")
            tableMapping.ColumnMappings.Add("AccesoEncriptado", "AccesoEncriptado")
            tableMapping.ColumnMappings.Add("UsarPassword", "UsarPassword")
            tableMapping.ColumnMappings.Add("ClaveEncriptacion", "ClaveEncriptacion")
            tableMapping.ColumnMappings.Add("MensajeComandaAceptada", "MensajeComandaAceptada")
            tableMapping.ColumnMappings.Add("Audiencia", "Audiencia")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_WebService_Servidores] WHERE (([Terminal] = @Original_Termina"& _ 
                "l) AND ([LineaServidor] = @Original_LineaServidor) AND ([Activo] = @Original_Act"& _ 
                "ivo) AND ([TipoServicio] = @Original_TipoServicio) AND ([ListeningIP] = @Origina"& _ 
                "l_ListeningIP) AND ([ListeningPort] = @Original_ListeningPort) AND ([ConexionSe"& _ 
                "gura] = @Original_ConexionSegura) AND ([CertificateStore] = @Original_Certificat"& _ 
                "eStore) AND ([CertificatePath] = @Original_CertificatePath) AND ([CertificatePas"& _ 
                "sword] = @Original_CertificatePassword) AND ([CertificateDomain] = @Original_Cer"& _ 
                "tificateDomain) AND ([AccesoEncriptado] = @Original_AccesoEncriptado) AND ([Usar"& _ 
                "Password] = @Original_UsarPassword) AND ([ClaveEncriptacion] = @Original_ClaveEn"& _ 
                "criptacion) AND ([MensajeComandaAceptada] = @Original_MensajeComandaAceptada) AN"& _ 
                "D ([Audiencia] = @Original_Audiencia))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineaServidor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LineaServidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoServicio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoServicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexionSegura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexionSegura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificateStore", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateStore", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificatePath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificatePassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificateDomain", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateDomain", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccesoEncriptado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccesoEncriptado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsarPassword", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClaveEncriptacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveEncriptacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MensajeComandaAceptada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MensajeComandaAceptada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Audiencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Audiencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_WebService_Servidores] ([Terminal], [LineaServidor], [Activo]"& _ 
                ", [TipoServicio], [ListeningIP], [ListeningPort], [ConexionSegura], [Certificate"& _ 
                "Store], [CertificatePath], [CertificatePassword], [CertificateDomain], [AccesoEn"& _ 
                "criptado], [UsarPassword], [ClaveEncriptacion], [MensajeComandaAceptada], [Audie"& _ 
                "ncia]) VALUES (@Terminal, @LineaServidor, @Activo, @TipoServicio, @ListeningIP, "& _ 
                "@ListeningPort, @ConexionSegura, @CertificateStore, @CertificatePath, @Certifica"& _ 
                "tePassword, @CertificateDomain, @AccesoEncriptado, @UsarPassword, @ClaveEncripta"& _ 
                "cion, @MensajeComandaAceptada, @Audiencia);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, LineaServidor, A"& _ 
                "ctivo, TipoServicio, ListeningIP, ListeningPort, ConexionSegura, CertificateStor"& _ 
                "e, CertificatePath, CertificatePassword, CertificateDomain, AccesoEncriptado, Usa"& _ 
                "rPassword, ClaveEncriptacion, MensajeComandaAceptada, Audiencia FROM Config_WebS"& _ 
                "ervice_Servidores WHERE (LineaServidor = @LineaServidor) AND (Terminal = @Termin"& _ 
                "al)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineaServidor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LineaServidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoServicio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoServicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexionSegura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexionSegura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificateStore", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateStore", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificatePath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificatePassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificateDomain", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateDomain", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccesoEncriptado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccesoEncriptado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsarPassword", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClaveEncriptacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveEncriptacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MensajeComandaAceptada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MensajeComandaAceptada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Audiencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Audiencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_WebService_Servidores] SET [Terminal] = @Terminal, [LineaServidor]"& _ 
                " = @LineaServidor, [Activo] = @Activo, [TipoServicio] = @TipoServicio, [Listenin"& _ 
                "gIP] = @ListeningIP, [ListeningPort] = @ListeningPort, [ConexionSegura] = @Conexi"& _ 
                "onSegura, [CertificateStore] = @CertificateStore, [CertificatePath] = @Certificat"& _ 
                "ePath, [CertificatePassword] = @CertificatePassword, [CertificateDomain] = @Certi"& _ 
                "ficateDomain, [AccesoEncriptado] = @AccesoEncriptado, [UsarPassword] = @UsarPassw"& _ 
                "ord, [ClaveEncriptacion] = @ClaveEncriptacion, [MensajeComandaAceptada] = @Mensaj"& _ 
                "eComandaAceptada, [Audiencia] = @Audiencia WHERE (([Terminal] = @Original_Termina"& _ 
                "l) AND ([LineaServidor] = @Original_LineaServidor) AND ([Activo] = @Original_Act"& _ 
                "ivo) AND ([TipoServicio] = @Original_TipoServicio) AND ([ListeningIP] = @Origina"& _ 
                "l_ListeningIP) AND ([ListeningPort] = @Original_ListeningPort) AND ([ConexionSe"& _ 
                "gura] = @Original_ConexionSegura) AND ([CertificateStore] = @Original_Certificat"& _ 
                "eStore) AND ([CertificatePath] = @Original_CertificatePath) AND ([CertificatePas"& _ 
                "sword] = @Original_CertificatePassword) AND ([CertificateDomain] = @Original_Cer"& _ 
                "tificateDomain) AND ([AccesoEncriptado] = @Original_AccesoEncriptado) AND ([Usar"& _ 
                "Password] = @Original_UsarPassword) AND ([ClaveEncriptacion] = @Original_ClaveEn"& _ 
                "criptacion) AND ([MensajeComandaAceptada] = @Original_MensajeComandaAceptada) AN"& _ 
                "D ([Audiencia] = @Original_Audiencia));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, LineaServidor, Activo, T"& _ 
                "ipoServicio, ListeningIP, ListeningPort, ConexionSegura, CertificateStore, Certif"& _ 
                "icatePath, CertificatePassword, CertificateDomain, AccesoEncriptado, UsarPassword"& _ 
                ", ClaveEncriptacion, MensajeComandaAceptada, Audiencia FROM Config_WebService_Se"& _ 
                "rvidores WHERE (LineaServidor = @LineaServidor) AND (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LineaServidor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LineaServidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoServicio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoServicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListeningPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConexionSegura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexionSegura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificateStore", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateStore", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificatePath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePath", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificatePassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CertificateDomain", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateDomain", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AccesoEncriptado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccesoEncriptado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsarPassword", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClaveEncriptacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveEncriptacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MensajeComandaAceptada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MensajeComandaAceptada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Audiencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Audiencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LineaServidor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LineaServidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoServicio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoServicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningIP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListeningIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListeningPort", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ListeningPort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConexionSegura", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConexionSegura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificateStore", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateStore", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificatePath", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePath", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificatePassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificatePassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CertificateDomain", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CertificateDomain", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AccesoEncriptado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AccesoEncriptado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsarPassword", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClaveEncriptacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClaveEncriptacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MensajeComandaAceptada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MensajeComandaAceptada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Audiencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Audiencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, LineaServidor, Activo, TipoServicio, ListeningIP, Listen"& _ 
                "ingPort, ConexionSegura, CertificateStore, CertificatePath, CertificatePassword,"& _ 
                " CertificateDomain, AccesoEncriptado, UsarPassword, ClaveEncriptacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         MensajeComandaAceptada, Audiencia"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "FROM            Config_WebService_Servidores"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigWebService.Config_WebService_ServidoresDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigWebService.Config_WebService_ServidoresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigWebService.Config_WebService_ServidoresDataTable = New DsConfigWebService.Config_WebService_ServidoresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigWebService.Config_WebService_ServidoresDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigWebService) As Integer
            Return Me.Adapter.Update(dataSet, "Config_WebService_Servidores")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_LineaServidor As Decimal, ByVal Original_Activo As Boolean, ByVal Original_TipoServicio As Decimal, ByVal Original_ListeningIP As String, ByVal Original_ListeningPort As Decimal, ByVal Original_ConexionSegura As Boolean, ByVal Original_CertificateStore As Boolean, ByVal Original_CertificatePath As String, ByVal Original_CertificatePassword As String, ByVal Original_CertificateDomain As String, ByVal Original_AccesoEncriptado As Boolean, ByVal Original_UsarPassword As Boolean, ByVal Original_ClaveEncriptacion As String, ByVal Original_MensajeComandaAceptada As Boolean, ByVal Original_Audiencia As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_LineaServidor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_TipoServicio,Decimal)
            If (Original_ListeningIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ListeningIP")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ListeningIP,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ListeningPort,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ConexionSegura,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CertificateStore,Boolean)
            If (Original_CertificatePath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CertificatePath")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CertificatePath,String)
            End If
            If (Original_CertificatePassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CertificatePassword")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_CertificatePassword,String)
            End If
            If (Original_CertificateDomain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CertificateDomain")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CertificateDomain,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_AccesoEncriptado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_UsarPassword,Boolean)
            If (Original_ClaveEncriptacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClaveEncriptacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_ClaveEncriptacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_MensajeComandaAceptada,Boolean)
            If (Original_Audiencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Audiencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Audiencia,String)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal LineaServidor As Decimal, ByVal Activo As Boolean, ByVal TipoServicio As Decimal, ByVal ListeningIP As String, ByVal ListeningPort As Decimal, ByVal ConexionSegura As Boolean, ByVal CertificateStore As Boolean, ByVal CertificatePath As String, ByVal CertificatePassword As String, ByVal CertificateDomain As String, ByVal AccesoEncriptado As Boolean, ByVal UsarPassword As Boolean, ByVal ClaveEncriptacion As String, ByVal MensajeComandaAceptada As Boolean, ByVal Audiencia As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(LineaServidor,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(TipoServicio,Decimal)
            If (ListeningIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ListeningIP")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ListeningIP,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ListeningPort,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(ConexionSegura,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(CertificateStore,Boolean)
            If (CertificatePath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CertificatePath")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CertificatePath,String)
            End If
            If (CertificatePassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CertificatePassword")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CertificatePassword,String)
            End If
            If (CertificateDomain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CertificateDomain")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CertificateDomain,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(AccesoEncriptado,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(UsarPassword,Boolean)
            If (ClaveEncriptacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClaveEncriptacion")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ClaveEncriptacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(MensajeComandaAceptada,Boolean)
            If (Audiencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Audiencia")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Audiencia,String)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal LineaServidor As Decimal, ByVal Activo As Boolean, ByVal TipoServicio As Decimal, ByVal ListeningIP As String, ByVal ListeningPort As Decimal, ByVal ConexionSegura As Boolean, ByVal CertificateStore As Boolean, ByVal CertificatePath As String, ByVal CertificatePassword As String, ByVal CertificateDomain As String, ByVal AccesoEncriptado As Boolean, ByVal UsarPassword As Boolean, ByVal ClaveEncriptacion As String, ByVal MensajeComandaAceptada As Boolean, ByVal Audiencia As String, ByVal Original_Terminal As Decimal, ByVal Original_LineaServidor As Decimal, ByVal Original_Activo As Boolean, ByVal Original_TipoServicio As Decimal, ByVal Original_ListeningIP As String, ByVal Original_ListeningPort As Decimal, ByVal Original_ConexionSegura As Boolean, ByVal Original_CertificateStore As Boolean, ByVal Original_CertificatePath As String, ByVal Original_CertificatePassword As String, ByVal Original_CertificateDomain As String, ByVal Original_AccesoEncriptado As Boolean, ByVal Original_UsarPassword As Boolean, ByVal Original_ClaveEncriptacion As String, ByVal Original_MensajeComandaAceptada As Boolean, ByVal Original_Audiencia As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LineaServidor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TipoServicio,Decimal)
            If (ListeningIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ListeningIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ListeningIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ListeningPort,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ConexionSegura,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CertificateStore,Boolean)
            If (CertificatePath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CertificatePath")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CertificatePath,String)
            End If
            If (CertificatePassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CertificatePassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CertificatePassword,String)
            End If
            If (CertificateDomain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CertificateDomain")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CertificateDomain,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(AccesoEncriptado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(UsarPassword,Boolean)
            If (ClaveEncriptacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClaveEncriptacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ClaveEncriptacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MensajeComandaAceptada,Boolean)
            If (Audiencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Audiencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Audiencia,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_LineaServidor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_TipoServicio,Decimal)
            If (Original_ListeningIP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ListeningIP")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_ListeningIP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_ListeningPort,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_ConexionSegura,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_CertificateStore,Boolean)
            If (Original_CertificatePath Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CertificatePath")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_CertificatePath,String)
            End If
            If (Original_CertificatePassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CertificatePassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_CertificatePassword,String)
            End If
            If (Original_CertificateDomain Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CertificateDomain")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_CertificateDomain,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_AccesoEncriptado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_UsarPassword,Boolean)
            If (Original_ClaveEncriptacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClaveEncriptacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_ClaveEncriptacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_MensajeComandaAceptada,Boolean)
            If (Original_Audiencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Audiencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Audiencia,String)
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
        Public Overloads Overridable Function Update(ByVal Activo As Boolean, ByVal TipoServicio As Decimal, ByVal ListeningIP As String, ByVal ListeningPort As Decimal, ByVal ConexionSegura As Boolean, ByVal CertificateStore As Boolean, ByVal CertificatePath As String, ByVal CertificatePassword As String, ByVal CertificateDomain As String, ByVal AccesoEncriptado As Boolean, ByVal UsarPassword As Boolean, ByVal ClaveEncriptacion As String, ByVal MensajeComandaAceptada As Boolean, ByVal Audiencia As String, ByVal Original_Terminal As Decimal, ByVal Original_LineaServidor As Decimal, ByVal Original_Activo As Boolean, ByVal Original_TipoServicio As Decimal, ByVal Original_ListeningIP As String, ByVal Original_ListeningPort As Decimal, ByVal Original_ConexionSegura As Boolean, ByVal Original_CertificateStore As Boolean, ByVal Original_CertificatePath As String, ByVal Original_CertificatePassword As String, ByVal Original_CertificateDomain As String, ByVal Original_AccesoEncriptado As Boolean, ByVal Original_UsarPassword As Boolean, ByVal Original_ClaveEncriptacion As String, ByVal Original_MensajeComandaAceptada As Boolean, ByVal Original_Audiencia As String) As Integer
            Return Me.Update(Original_Terminal, Original_LineaServidor, Activo, TipoServicio, ListeningIP, ListeningPort, ConexionSegura, CertificateStore, CertificatePath, CertificatePassword, CertificateDomain, AccesoEncriptado, UsarPassword, ClaveEncriptacion, MensajeComandaAceptada, Audiencia, Original_Terminal, Original_LineaServidor, Original_Activo, Original_TipoServicio, Original_ListeningIP, Original_ListeningPort, Original_ConexionSegura, Original_CertificateStore, Original_CertificatePath, Original_CertificatePassword, Original_CertificateDomain, Original_AccesoEncriptado, Original_UsarPassword, Original_ClaveEncriptacion, Original_MensajeComandaAceptada, Original_Audiencia)
        End Function
    End Class
    
End Namespace
