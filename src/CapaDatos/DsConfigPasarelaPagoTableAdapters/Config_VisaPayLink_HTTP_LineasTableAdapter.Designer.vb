Option Strict Off
Option Explicit On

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
    Public Class Config_VisaPayLink_HTTP_LineasTableAdapter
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
            tableMapping.DataSetTable = "Config_VisaPayLink_HTTP_Lineas"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Servidor", "Servidor")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("TipoImpresion", "TipoImpresion")
            tableMapping.ColumnMappings.Add("Activo", "Activo")
            tableMapping.ColumnMappings.Add("SecretKey", "SecretKey")
            tableMapping.ColumnMappings.Add("Login", "Login")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("Apikey", "Apikey")
            tableMapping.ColumnMappings.Add("ReciboEstablecimientoTipoImp", "ReciboEstablecimientoTipoImp")
            tableMapping.ColumnMappings.Add("ReciboClienteTipoImp", "ReciboClienteTipoImp")
            tableMapping.ColumnMappings.Add("ExpandedConfigJSON", "ExpandedConfigJSON")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_VisaPayLink_HTTP_Lineas] WHERE (([Terminal] = @Original_Term"& _ 
                "inal) AND ([Linea] = @Original_Linea) AND ([Tipo] = @Original_Tipo) AND ([Servido"& _ 
                "r] = @Original_Servidor) AND ([Descripcion] = @Original_Descripcion) AND ([TipoI"& _ 
                "mpresion] = @Original_TipoImpresion) AND ([Activo] = @Original_Activo) AND ([Api"& _ 
                "key] = @Original_Apikey) AND ([SecretKey] = @Original_SecretKey) AND ([Login] = @"& _ 
                "Original_Login) AND ([Password] = @Original_Password) AND ([ReciboEstablecimient"& _ 
                "oTipoImp] = @Original_ReciboEstablecimientoTipoImp) AND ([ReciboClienteTipoImp] ="& _ 
                " @Original_ReciboClienteTipoImp))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoImpresion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoImpresion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apikey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apikey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SecretKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecretKey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Login", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReciboEstablecimientoTipoImp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "ReciboEstablecimientoTipoImp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReciboClienteTipoImp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "ReciboClienteTipoImp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_VisaPayLink_HTTP_Lineas] ([Terminal], [Linea], [Tipo], [Serv"& _ 
                "idor], [Descripcion], [TipoImpresion], [Activo], [Apikey], [SecretKey], [Login],"& _ 
                " [Password], [ReciboEstablecimientoTipoImp], [ReciboClienteTipoImp], [ExpandedCo"& _ 
                "nfigJSON]) VALUES (@Terminal, @Linea, @Tipo, @Servidor, @Descripcion, @TipoImpres"& _ 
                "ion, @Activo, @Apikey, @SecretKey, @Login, @Password, @ReciboEstablecimientoTipoI"& _ 
                "mp, @ReciboClienteTipoImp, @ExpandedConfigJSON);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Linea,"& _ 
                " Tipo, Servidor, Descripcion, TipoImpresion, Activo, Apikey, SecretKey, Login, Pa"& _ 
                "ssword, ReciboEstablecimientoTipoImp, ReciboClienteTipoImp, ExpandedConfigJSON FR"& _ 
                "OM Config_VisaPayLink_HTTP_Lineas WHERE (Linea = @Linea) AND (Terminal = @Termin"& _ 
                "al)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoImpresion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoImpresion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apikey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apikey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecretKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecretKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Login", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReciboEstablecimientoTipoImp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "ReciboEstablecimientoTipoImp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReciboClienteTipoImp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "ReciboClienteTipoImp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExpandedConfigJSON", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExpandedConfigJSON", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_VisaPayLink_HTTP_Lineas] SET [Terminal] = @Terminal, [Linea] = @Li"& _ 
                "nea, [Tipo] = @Tipo, [Servidor] = @Servidor, [Descripcion] = @Descripcion, [TipoI"& _ 
                "mpresion] = @TipoImpresion, [Activo] = @Activo, [Apikey] = @Apikey, [SecretKey] "& _ 
                "= @SecretKey, [Login] = @Login, [Password] = @Password, [ReciboEstablecimientoTi"& _ 
                "poImp] = @ReciboEstablecimientoTipoImp, [ReciboClienteTipoImp] = @ReciboClienteTi"& _ 
                "poImp, [ExpandedConfigJSON] = @ExpandedConfigJSON WHERE (([Terminal] = @Original_"& _ 
                "Terminal) AND ([Linea] = @Original_Linea) AND ([Tipo] = @Original_Tipo) AND ([Ser"& _ 
                "vidor] = @Original_Servidor) AND ([Descripcion] = @Original_Descripcion) AND ([T"& _ 
                "ipoImpresion] = @Original_TipoImpresion) AND ([Activo] = @Original_Activo) AND (["& _ 
                "Apikey] = @Original_Apikey) AND ([SecretKey] = @Original_SecretKey) AND ([Login]"& _ 
                " = @Original_Login) AND ([Password] = @Original_Password) AND ([ReciboEstablecim"& _ 
                "ientoTipoImp] = @Original_ReciboEstablecimientoTipoImp) AND ([ReciboClienteTipoI"& _ 
                "mp] = @Original_ReciboClienteTipoImp));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Linea, Ti"& _ 
                "po, Servidor, Descripcion, TipoImpresion, Activo, Apikey, SecretKey, Login, Pass"& _ 
                "word, ReciboEstablecimientoTipoImp, ReciboClienteTipoImp, ExpandedConfigJSON FROM"& _ 
                " Config_VisaPayLink_HTTP_Lineas WHERE (Linea = @Linea) AND (Terminal = @Terminal"& _ 
                ")"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoImpresion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoImpresion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apikey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apikey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecretKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecretKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Login", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReciboEstablecimientoTipoImp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "ReciboEstablecimientoTipoImp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReciboClienteTipoImp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "ReciboClienteTipoImp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExpandedConfigJSON", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExpandedConfigJSON", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoImpresion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoImpresion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apikey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apikey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SecretKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecretKey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Login", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReciboEstablecimientoTipoImp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "ReciboEstablecimientoTipoImp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ReciboClienteTipoImp", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "ReciboClienteTipoImp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Linea, Tipo, Servidor, Descripcion, TipoImpresion, " & _
                "Activo, Apikey, SecretKey, Login, Password, ReciboEstablecimientoTipoImp, Recibo"& _ 
                "ClienteTipoImp, ExpandedConfigJSON"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_VisaP"& _ 
                "ayLink_HTTP_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasDataTable = New DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigPasarelaPago.Config_VisaPayLink_HTTP_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigPasarelaPago) As Integer
            Return Me.Adapter.Update(dataSet, "Config_VisaPayLink_HTTP_Lineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Servidor As String, ByVal Original_Descripcion As String, ByVal Original_TipoImpresion As Decimal, ByVal Original_Activo As Boolean, ByVal Original_Apikey As String, ByVal Original_SecretKey As String, ByVal Original_Login As String, ByVal Original_Password As String, ByVal Original_ReciboEstablecimientoTipoImp As Decimal, ByVal Original_ReciboClienteTipoImp As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Tipo,Decimal)
            If (Original_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Servidor")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Servidor,String)
            End If
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_TipoImpresion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Activo,Boolean)
            If (Original_Apikey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Apikey")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Apikey,String)
            End If
            If (Original_SecretKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SecretKey")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SecretKey,String)
            End If
            If (Original_Login Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Login")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Login,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Password,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_ReciboEstablecimientoTipoImp,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ReciboClienteTipoImp,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Tipo As Decimal, ByVal Servidor As String, ByVal Descripcion As String, ByVal TipoImpresion As Decimal, ByVal Activo As Boolean, ByVal Apikey As String, ByVal SecretKey As String, ByVal Login As String, ByVal Password As String, ByVal ReciboEstablecimientoTipoImp As Decimal, ByVal ReciboClienteTipoImp As Decimal, ByVal ExpandedConfigJSON As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Tipo,Decimal)
            If (Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Servidor")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Servidor,String)
            End If
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(TipoImpresion,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Activo,Boolean)
            If (Apikey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Apikey")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Apikey,String)
            End If
            If (SecretKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SecretKey")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SecretKey,String)
            End If
            If (Login Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Login")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Login,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Password,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(ReciboEstablecimientoTipoImp,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(ReciboClienteTipoImp,Decimal)
            If (ExpandedConfigJSON Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExpandedConfigJSON")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ExpandedConfigJSON,String)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Tipo As Decimal, ByVal Servidor As String, ByVal Descripcion As String, ByVal TipoImpresion As Decimal, ByVal Activo As Boolean, ByVal Apikey As String, ByVal SecretKey As String, ByVal Login As String, ByVal Password As String, ByVal ReciboEstablecimientoTipoImp As Decimal, ByVal ReciboClienteTipoImp As Decimal, ByVal ExpandedConfigJSON As String, ByVal Original_Terminal As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Servidor As String, ByVal Original_Descripcion As String, ByVal Original_TipoImpresion As Decimal, ByVal Original_Activo As Boolean, ByVal Original_Apikey As String, ByVal Original_SecretKey As String, ByVal Original_Login As String, ByVal Original_Password As String, ByVal Original_ReciboEstablecimientoTipoImp As Decimal, ByVal Original_ReciboClienteTipoImp As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Tipo,Decimal)
            If (Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Servidor,String)
            End If
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TipoImpresion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Activo,Boolean)
            If (Apikey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Apikey")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Apikey,String)
            End If
            If (SecretKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SecretKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SecretKey,String)
            End If
            If (Login Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Login")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Login,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Password,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ReciboEstablecimientoTipoImp,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ReciboClienteTipoImp,Decimal)
            If (ExpandedConfigJSON Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExpandedConfigJSON")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ExpandedConfigJSON,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Tipo,Decimal)
            If (Original_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Servidor,String)
            End If
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_TipoImpresion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Activo,Boolean)
            If (Original_Apikey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Apikey")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Apikey,String)
            End If
            If (Original_SecretKey Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SecretKey")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_SecretKey,String)
            End If
            If (Original_Login Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Login")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Login,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Password,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_ReciboEstablecimientoTipoImp,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_ReciboClienteTipoImp,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Tipo As Decimal, ByVal Servidor As String, ByVal Descripcion As String, ByVal TipoImpresion As Decimal, ByVal Activo As Boolean, ByVal Apikey As String, ByVal SecretKey As String, ByVal Login As String, ByVal Password As String, ByVal ReciboEstablecimientoTipoImp As Decimal, ByVal ReciboClienteTipoImp As Decimal, ByVal ExpandedConfigJSON As String, ByVal Original_Terminal As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Servidor As String, ByVal Original_Descripcion As String, ByVal Original_TipoImpresion As Decimal, ByVal Original_Activo As Boolean, ByVal Original_Apikey As String, ByVal Original_SecretKey As String, ByVal Original_Login As String, ByVal Original_Password As String, ByVal Original_ReciboEstablecimientoTipoImp As Decimal, ByVal Original_ReciboClienteTipoImp As Decimal) As Integer
            Return Me.Update(Original_Terminal, Original_Linea, Tipo, Servidor, Descripcion, TipoImpresion, Activo, Apikey, SecretKey, Login, Password, ReciboEstablecimientoTipoImp, ReciboClienteTipoImp, ExpandedConfigJSON, Original_Terminal, Original_Linea, Original_Tipo, Original_Servidor, Original_Descripcion, Original_TipoImpresion, Original_Activo, Original_Apikey, Original_SecretKey, Original_Login, Original_Password, Original_ReciboEstablecimientoTipoImp, Original_ReciboClienteTipoImp)
        End Function
    End Class
    
End Namespace
