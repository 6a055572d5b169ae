Namespace DsConfig_SyleNexTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_SyleNexTableAdapter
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
            tableMapping.DataSetTable = "Config_SyleNex"
            tableMapping.ColumnMappings.Add("Perfil", "Perfil")
            tableMapping.ColumnMappings.Add("Nombre_Establicimiento", "Nombre_Establicimiento")
            tableMapping.ColumnMappings.Add("IP_Publica", "IP_Publica")
            tableMapping.ColumnMappings.Add("MostrarDesc_SelecIdioma", "MostrarDesc_SelecIdioma")
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("Terminal_Asociado", "Terminal_Asociado")
            tableMapping.ColumnMappings.Add("Tipo_Cierre", "Tipo_Cierre")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Longitud", "Longitud")
            tableMapping.ColumnMappings.Add("Latitud", "Latitud")
            tableMapping.ColumnMappings.Add("PuertoPublico", "PuertoPublico")
            tableMapping.ColumnMappings.Add("Login", "Login")
            tableMapping.ColumnMappings.Add("Password", "Password")
            tableMapping.ColumnMappings.Add("LlamarAlCamarero", "LlamarAlCamarero")
            tableMapping.ColumnMappings.Add("PedirPagarPorSeparado", "PedirPagarPorSeparado")
            tableMapping.ColumnMappings.Add("ImagenPortada", "ImagenPortada")
            tableMapping.ColumnMappings.Add("RadioPermitido", "RadioPermitido")
            tableMapping.ColumnMappings.Add("Url_ConcidionesCompra", "Url_ConcidionesCompra")
            tableMapping.ColumnMappings.Add("Forma_Pago", "Forma_Pago")
            tableMapping.ColumnMappings.Add("PermitirPagarPorPartes", "PermitirPagarPorPartes")
            tableMapping.ColumnMappings.Add("Tipo_Funcionamiento", "Tipo_Funcionamiento")
            tableMapping.ColumnMappings.Add("ActivarModoTest", "ActivarModoTest")
            tableMapping.ColumnMappings.Add("Razon_Social", "Razon_Social")
            tableMapping.ColumnMappings.Add("Direccion", "Direccion")
            tableMapping.ColumnMappings.Add("Codigo_Postal", "Codigo_Postal")
            tableMapping.ColumnMappings.Add("Poblacion", "Poblacion")
            tableMapping.ColumnMappings.Add("Provincia", "Provincia")
            tableMapping.ColumnMappings.Add("NIF", "NIF")
            tableMapping.ColumnMappings.Add("Telefono", "Telefono")
            tableMapping.ColumnMappings.Add("Email", "Email")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_SyleNex] WHERE (([Perfil] = @Original_Perfil) AND (["& _ 
                "Nombre_Establicimiento] = @Original_Nombre_Establicimiento) AND ([IP_Publica] = "& _ 
                "@Original_IP_Publica) AND ([MostrarDesc_SelecIdioma] = @Original_MostrarDesc_Sel"& _ 
                "ecIdioma) AND ([Empleado] = @Original_Empleado) AND ([Terminal_Asociado] = @Orig"& _ 
                "inal_Terminal_Asociado) AND ([Tipo_Cierre] = @Original_Tipo_Cierre) AND ([Descrip"& _ 
                "cion] = @Original_Descripcion) AND ([Longitud] = @Original_Longitud) AND ([Latitu"& _ 
                "d] = @Original_Latitud) AND ([PuertoPublico] = @Original_PuertoPublico) AND ([Lo"& _ 
                "gin] = @Original_Login) AND ([Password] = @Original_Password) AND ([LlamarAlCama"& _ 
                "rero] = @Original_LlamarAlCamarero) AND ([PedirPagarPorSeparado] = @Original_Pedi"& _ 
                "rPagarPorSeparado) AND ([ImagenPortada] = @Original_ImagenPortada) AND ([RadioPe"& _ 
                "rmitido] = @Original_RadioPermitido) AND ([Url_ConcidionesCompra] = @Original_Url"& _ 
                "_ConcidionesCompra) AND ([Forma_Pago] = @Original_Forma_Pago) AND ([PermitirPaga"& _ 
                "rPorPartes] = @Original_PermitirPagarPorPartes) AND ([Tipo_Funcionamiento] = @Ori"& _ 
                "ginal_Tipo_Funcionamiento) AND ([ActivarModoTest] = @Original_ActivarModoTest) AN"& _ 
                "D ([Razon_Social] = @Original_Razon_Social) AND ([Direccion] = @Original_Direccio"& _ 
                "n) AND ([Codigo_Postal] = @Original_Codigo_Postal) AND ([Poblacion] = @Original_"& _ 
                "Poblacion) AND ([Provincia] = @Original_Provincia) AND ([NIF] = @Original_NIF) A"& _ 
                "ND ([Telefono] = @Original_Telefono) AND ([Email] = @Original_Email))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Establicimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establicimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Publica", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Publica", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Asociado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Asociado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Cierre", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Cierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Longitud", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 7, "Longitud", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Latitud", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 7, "Latitud", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoPublico", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPublico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Login", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LlamarAlCamarero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LlamarAlCamarero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedirPagarPorSeparado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirPagarPorSeparado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImagenPortada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImagenPortada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RadioPermitido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "RadioPermitido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Url_ConcidionesCompra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Url_ConcidionesCompra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PermitirPagarPorPartes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PermitirPagarPorPartes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Funcionamiento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Funcionamiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarModoTest", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarModoTest", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Razon_Social", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Razon_Social", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_SyleNex] ([Perfil], [Nombre_Establicimiento], [IP_Publi"& _ 
                "ca], [MostrarDesc_SelecIdioma], [Empleado], [Terminal_Asociado], [Tipo_Cierre], "& _ 
                "[Descripcion], [Longitud], [Latitud], [PuertoPublico], [Login], [Password], [Lla"& _ 
                "marAlCamarero], [PedirPagarPorSeparado], [ImagenPortada], [RadioPermitido], [Url"& _ 
                "_ConcidionesCompra], [Forma_Pago], [PermitirPagarPorPartes], [Tipo_Funcionamient"& _ 
                "o], [ActivarModoTest], [Razon_Social], [Direccion], [Codigo_Postal], [Poblacion]"& _ 
                ", [Provincia], [NIF], [Telefono], [Email]) VALUES (@Perfil, @Nombre_Establicimie"& _ 
                "nto, @IP_Publica, @MostrarDesc_SelecIdioma, @Empleado, @Terminal_Asociado, @Tipo"& _ 
                "_Cierre, @Descripcion, @Longitud, @Latitud, @PuertoPublico, @Login, @Password, @"& _ 
                "LlamarAlCamarero, @PedirPagarPorSeparado, @ImagenPortada, @RadioPermitido, @Url_"& _ 
                "ConcidionesCompra, @Forma_Pago, @PermitirPagarPorPartes, @Tipo_Funcionamiento, @"& _ 
                "ActivarModoTest, @Razon_Social, @Direccion, @Codigo_Postal, @Poblacion, @Provinc"& _ 
                "ia, @NIF, @Telefono, @Email);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Perfil, Nombre_Establi"& _ 
                "cimiento, IP_Publica, MostrarDesc_SelecIdioma, Empleado, Terminal_Asociado, Tipo"& _ 
                "_Cierre, Descripcion, Longitud, Latitud, PuertoPublico, Login, Password, LlamarA"& _ 
                "lCamarero, PedirPagarPorSeparado, ImagenPortada, RadioPermitido, Url_ConcidionesC"& _ 
                "ompra, Forma_Pago, PermitirPagarPorPartes, Tipo_Funcionamiento, ActivarModoTest,"& _ 
                " Razon_Social, Direccion, Codigo_Postal, Poblacion, Provincia, NIF, Telefono, Ema"& _ 
                "il FROM Config_SyleNex WHERE (Perfil = @Perfil)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Establicimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establicimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Publica", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Publica", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Asociado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Asociado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Cierre", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Cierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Longitud", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 7, "Longitud", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Latitud", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 7, "Latitud", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoPublico", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPublico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Login", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LlamarAlCamarero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LlamarAlCamarero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedirPagarPorSeparado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirPagarPorSeparado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImagenPortada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImagenPortada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RadioPermitido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "RadioPermitido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Url_ConcidionesCompra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Url_ConcidionesCompra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PermitirPagarPorPartes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PermitirPagarPorPartes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Funcionamiento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Funcionamiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarModoTest", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarModoTest", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Razon_Social", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Razon_Social", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_SyleNex] SET [Perfil] = @Perfil, [Nombre_Establicimiento] = "& _ 
                "@Nombre_Establicimiento, [IP_Publica] = @IP_Publica, [MostrarDesc_SelecIdioma] ="& _ 
                " @MostrarDesc_SelecIdioma, [Empleado] = @Empleado, [Terminal_Asociado] = @Termin"& _ 
                "al_Asociado, [Tipo_Cierre] = @Tipo_Cierre, [Descripcion] = @Descripcion, [Longitu"& _ 
                "d] = @Longitud, [Latitud] = @Latitud, [PuertoPublico] = @PuertoPublico, [Login] ="& _ 
                " @Login, [Password] = @Password, [LlamarAlCamarero] = @LlamarAlCamarero, [PedirP"& _ 
                "agarPorSeparado] = @PedirPagarPorSeparado, [ImagenPortada] = @ImagenPortada, [Ra"& _ 
                "dioPermitido] = @RadioPermitido, [Url_ConcidionesCompra] = @Url_ConcidionesCompr"& _ 
                "a, [Forma_Pago] = @Forma_Pago, [PermitirPagarPorPartes] = @PermitirPagarPorParte"& _ 
                "s, [Tipo_Funcionamiento] = @Tipo_Funcionamiento, [ActivarModoTest] = @ActivarMod"& _ 
                "oTest, [Razon_Social] = @Razon_Social, [Direccion] = @Direccion, [Codigo_Postal]"& _ 
                " = @Codigo_Postal, [Poblacion] = @Poblacion, [Provincia] = @Provincia, [NIF] = @"& _ 
                "NIF, [Telefono] = @Telefono, [Email] = @Email WHERE (([Perfil] = @Original_Perfi"& _ 
                "l) AND ([Nombre_Establicimiento] = @Original_Nombre_Establicimiento) AND ([IP_Pu"& _ 
                "blica] = @Original_IP_Publica) AND ([MostrarDesc_SelecIdioma] = @Original_Mostrar"& _ 
                "Desc_SelecIdioma) AND ([Empleado] = @Original_Empleado) AND ([Terminal_Asociado]"& _ 
                " = @Original_Terminal_Asociado) AND ([Tipo_Cierre] = @Original_Tipo_Cierre) AND "& _ 
                "([Descripcion] = @Original_Descripcion) AND ([Longitud] = @Original_Longitud) AND"& _ 
                " ([Latitud] = @Original_Latitud) AND ([PuertoPublico] = @Original_PuertoPublico) "& _ 
                "AND ([Login] = @Original_Login) AND ([Password] = @Original_Password) AND ([Llam"& _ 
                "arAlCamarero] = @Original_LlamarAlCamarero) AND ([PedirPagarPorSeparado] = @Orig"& _ 
                "inal_PedirPagarPorSeparado) AND ([ImagenPortada] = @Original_ImagenPortada) AND "& _ 
                "([RadioPermitido] = @Original_RadioPermitido) AND ([Url_ConcidionesCompra] = @Ori"& _ 
                "ginal_Url_ConcidionesCompra) AND ([Forma_Pago] = @Original_Forma_Pago) AND ([Per"& _ 
                "mitirPagarPorPartes] = @Original_PermitirPagarPorPartes) AND ([Tipo_Funcionamient"& _ 
                "o] = @Original_Tipo_Funcionamiento) AND ([ActivarModoTest] = @Original_ActivarMo"& _ 
                "doTest) AND ([Razon_Social] = @Original_Razon_Social) AND ([Direccion] = @Origin"& _ 
                "al_Direccion) AND ([Codigo_Postal] = @Original_Codigo_Postal) AND ([Poblacion] = "& _ 
                "@Original_Poblacion) AND ([Provincia] = @Original_Provincia) AND ([NIF] = @Origin"& _ 
                "al_NIF) AND ([Telefono] = @Original_Telefono) AND ([Email] = @Original_Email));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Perfil, Nombre_Establicimiento, IP_Publica, MostrarDesc_"& _ 
                "SelecIdioma, Empleado, Terminal_Asociado, Tipo_Cierre, Descripcion, Longitud, La"& _ 
                "titud, PuertoPublico, Login, Password, LlamarAlCamarero, PedirPagarPorSeparado, "& _ 
                "ImagenPortada, RadioPermitido, Url_ConcidionesCompra, Forma_Pago, PermitirPagarP"& _ 
                "orPartes, Tipo_Funcionamiento, ActivarModoTest, Razon_Social, Direccion, Codigo_"& _ 
                "Postal, Poblacion, Provincia, NIF, Telefono, Email FROM Config_SyleNex WHER"& _ 
                "E (Perfil = @Perfil)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Establicimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establicimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Publica", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Publica", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Asociado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Asociado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Cierre", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Cierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Longitud", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 7, "Longitud", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Latitud", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 7, "Latitud", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoPublico", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPublico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Login", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LlamarAlCamarero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LlamarAlCamarero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedirPagarPorSeparado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirPagarPorSeparado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImagenPortada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImagenPortada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RadioPermitido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "RadioPermitido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Url_ConcidionesCompra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Url_ConcidionesCompra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PermitirPagarPorPartes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PermitirPagarPorPartes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Funcionamiento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Funcionamiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarModoTest", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarModoTest", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Razon_Social", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Razon_Social", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Establicimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establicimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Publica", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Publica", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Asociado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Asociado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Cierre", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Cierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Longitud", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 7, "Longitud", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Latitud", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 7, "Latitud", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoPublico", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "PuertoPublico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Login", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LlamarAlCamarero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LlamarAlCamarero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PedirPagarPorSeparado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PedirPagarPorSeparado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImagenPortada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImagenPortada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RadioPermitido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "RadioPermitido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Url_ConcidionesCompra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Url_ConcidionesCompra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PermitirPagarPorPartes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PermitirPagarPorPartes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Funcionamiento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Funcionamiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarModoTest", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarModoTest", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Razon_Social", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Razon_Social", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Perfil, Nombre_Establicimiento, IP_Publica, MostrarDesc_SelecIdio"& _ 
                "ma, Empleado, Terminal_Asociado, Tipo_Cierre, Descripcion, Longitud, Latitud, Pu"& _ 
                "ertoPublico, Login, Password, LlamarAlCamarero, PedirPagarPorSeparado, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "ImagenPortada, RadioPermitido, Url_ConcidionesCompra, Forma_Pago, Permi"& _ 
                "tirPagarPorPartes, Tipo_Funcionamiento, ActivarModoTest, Razon_Social, Direccion"& _ 
                ", Codigo_Postal, Poblacion, Provincia, NIF, Telefono, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Email"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_SyleNex"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfig_SyleNex.Config_SyleNexDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfig_SyleNex.Config_SyleNexDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfig_SyleNex.Config_SyleNexDataTable = New DsConfig_SyleNex.Config_SyleNexDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfig_SyleNex.Config_SyleNexDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfig_SyleNex) As Integer
            Return Me.Adapter.Update(dataSet, "Config_SyleNex")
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
                    ByVal Original_Perfil As Decimal,  _
                    ByVal Original_Nombre_Establicimiento As String,  _
                    ByVal Original_IP_Publica As String,  _
                    ByVal Original_MostrarDesc_SelecIdioma As Boolean,  _
                    ByVal Original_Empleado As Decimal,  _
                    ByVal Original_Terminal_Asociado As Decimal,  _
                    ByVal Original_Tipo_Cierre As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Longitud As Decimal,  _
                    ByVal Original_Latitud As Decimal,  _
                    ByVal Original_PuertoPublico As Decimal,  _
                    ByVal Original_Login As String,  _
                    ByVal Original_Password As String,  _
                    ByVal Original_LlamarAlCamarero As Boolean,  _
                    ByVal Original_PedirPagarPorSeparado As Boolean,  _
                    ByVal Original_ImagenPortada As String,  _
                    ByVal Original_RadioPermitido As Decimal,  _
                    ByVal Original_Url_ConcidionesCompra As String,  _
                    ByVal Original_Forma_Pago As Decimal,  _
                    ByVal Original_PermitirPagarPorPartes As Boolean,  _
                    ByVal Original_Tipo_Funcionamiento As Decimal,  _
                    ByVal Original_ActivarModoTest As Boolean,  _
                    ByVal Original_Razon_Social As String,  _
                    ByVal Original_Direccion As String,  _
                    ByVal Original_Codigo_Postal As String,  _
                    ByVal Original_Poblacion As String,  _
                    ByVal Original_Provincia As String,  _
                    ByVal Original_NIF As String,  _
                    ByVal Original_Telefono As String,  _
                    ByVal Original_Email As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Perfil,Decimal)
            If (Original_Nombre_Establicimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Establicimiento")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Nombre_Establicimiento,String)
            End If
            If (Original_IP_Publica Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Publica")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IP_Publica,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_MostrarDesc_SelecIdioma,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Terminal_Asociado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Tipo_Cierre,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Longitud,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Latitud,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_PuertoPublico,Decimal)
            If (Original_Login Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Login")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Login,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Password,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_LlamarAlCamarero,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_PedirPagarPorSeparado,Boolean)
            If (Original_ImagenPortada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ImagenPortada")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_ImagenPortada,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_RadioPermitido,Decimal)
            If (Original_Url_ConcidionesCompra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Url_ConcidionesCompra")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Url_ConcidionesCompra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_PermitirPagarPorPartes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Tipo_Funcionamiento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_ActivarModoTest,Boolean)
            If (Original_Razon_Social Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Razon_Social")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Razon_Social,String)
            End If
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Direccion,String)
            End If
            If (Original_Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Codigo_Postal,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Poblacion,String)
            End If
            If (Original_Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Provincia,String)
            End If
            If (Original_NIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_NIF,String)
            End If
            If (Original_Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Telefono,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Email,String)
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
        Public Overloads Overridable Function Insert( _
                    ByVal Perfil As Decimal,  _
                    ByVal Nombre_Establicimiento As String,  _
                    ByVal IP_Publica As String,  _
                    ByVal MostrarDesc_SelecIdioma As Boolean,  _
                    ByVal Empleado As Decimal,  _
                    ByVal Terminal_Asociado As Decimal,  _
                    ByVal Tipo_Cierre As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Longitud As Decimal,  _
                    ByVal Latitud As Decimal,  _
                    ByVal PuertoPublico As Decimal,  _
                    ByVal Login As String,  _
                    ByVal Password As String,  _
                    ByVal LlamarAlCamarero As Boolean,  _
                    ByVal PedirPagarPorSeparado As Boolean,  _
                    ByVal ImagenPortada As String,  _
                    ByVal RadioPermitido As Decimal,  _
                    ByVal Url_ConcidionesCompra As String,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal PermitirPagarPorPartes As Boolean,  _
                    ByVal Tipo_Funcionamiento As Decimal,  _
                    ByVal ActivarModoTest As Boolean,  _
                    ByVal Razon_Social As String,  _
                    ByVal Direccion As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Provincia As String,  _
                    ByVal NIF As String,  _
                    ByVal Telefono As String,  _
                    ByVal Email As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Perfil,Decimal)
            If (Nombre_Establicimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Establicimiento")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Nombre_Establicimiento,String)
            End If
            If (IP_Publica Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Publica")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(IP_Publica,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(MostrarDesc_SelecIdioma,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Terminal_Asociado,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Tipo_Cierre,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Longitud,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Latitud,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(PuertoPublico,Decimal)
            If (Login Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Login")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Login,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Password,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(LlamarAlCamarero,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(PedirPagarPorSeparado,Boolean)
            If (ImagenPortada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ImagenPortada")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ImagenPortada,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(RadioPermitido,Decimal)
            If (Url_ConcidionesCompra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Url_ConcidionesCompra")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Url_ConcidionesCompra,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(PermitirPagarPorPartes,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Tipo_Funcionamiento,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(ActivarModoTest,Boolean)
            If (Razon_Social Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Razon_Social")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Razon_Social,String)
            End If
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Direccion,String)
            End If
            If (Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Codigo_Postal,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Poblacion,String)
            End If
            If (Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Provincia,String)
            End If
            If (NIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIF")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(NIF,String)
            End If
            If (Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Telefono,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Email,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal Perfil As Decimal,  _
                    ByVal Nombre_Establicimiento As String,  _
                    ByVal IP_Publica As String,  _
                    ByVal MostrarDesc_SelecIdioma As Boolean,  _
                    ByVal Empleado As Decimal,  _
                    ByVal Terminal_Asociado As Decimal,  _
                    ByVal Tipo_Cierre As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Longitud As Decimal,  _
                    ByVal Latitud As Decimal,  _
                    ByVal PuertoPublico As Decimal,  _
                    ByVal Login As String,  _
                    ByVal Password As String,  _
                    ByVal LlamarAlCamarero As Boolean,  _
                    ByVal PedirPagarPorSeparado As Boolean,  _
                    ByVal ImagenPortada As String,  _
                    ByVal RadioPermitido As Decimal,  _
                    ByVal Url_ConcidionesCompra As String,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal PermitirPagarPorPartes As Boolean,  _
                    ByVal Tipo_Funcionamiento As Decimal,  _
                    ByVal ActivarModoTest As Boolean,  _
                    ByVal Razon_Social As String,  _
                    ByVal Direccion As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Provincia As String,  _
                    ByVal NIF As String,  _
                    ByVal Telefono As String,  _
                    ByVal Email As String,  _
                    ByVal Original_Perfil As Decimal,  _
                    ByVal Original_Nombre_Establicimiento As String,  _
                    ByVal Original_IP_Publica As String,  _
                    ByVal Original_MostrarDesc_SelecIdioma As Boolean,  _
                    ByVal Original_Empleado As Decimal,  _
                    ByVal Original_Terminal_Asociado As Decimal,  _
                    ByVal Original_Tipo_Cierre As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Longitud As Decimal,  _
                    ByVal Original_Latitud As Decimal,  _
                    ByVal Original_PuertoPublico As Decimal,  _
                    ByVal Original_Login As String,  _
                    ByVal Original_Password As String,  _
                    ByVal Original_LlamarAlCamarero As Boolean,  _
                    ByVal Original_PedirPagarPorSeparado As Boolean,  _
                    ByVal Original_ImagenPortada As String,  _
                    ByVal Original_RadioPermitido As Decimal,  _
                    ByVal Original_Url_ConcidionesCompra As String,  _
                    ByVal Original_Forma_Pago As Decimal,  _
                    ByVal Original_PermitirPagarPorPartes As Boolean,  _
                    ByVal Original_Tipo_Funcionamiento As Decimal,  _
                    ByVal Original_ActivarModoTest As Boolean,  _
                    ByVal Original_Razon_Social As String,  _
                    ByVal Original_Direccion As String,  _
                    ByVal Original_Codigo_Postal As String,  _
                    ByVal Original_Poblacion As String,  _
                    ByVal Original_Provincia As String,  _
                    ByVal Original_NIF As String,  _
                    ByVal Original_Telefono As String,  _
                    ByVal Original_Email As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Perfil,Decimal)
            If (Nombre_Establicimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Establicimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Nombre_Establicimiento,String)
            End If
            If (IP_Publica Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Publica")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(IP_Publica,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MostrarDesc_SelecIdioma,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Terminal_Asociado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Tipo_Cierre,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Longitud,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Latitud,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PuertoPublico,Decimal)
            If (Login Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Login")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Login,String)
            End If
            If (Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Password,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(LlamarAlCamarero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PedirPagarPorSeparado,Boolean)
            If (ImagenPortada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ImagenPortada")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ImagenPortada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(RadioPermitido,Decimal)
            If (Url_ConcidionesCompra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Url_ConcidionesCompra")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Url_ConcidionesCompra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(PermitirPagarPorPartes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Tipo_Funcionamiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ActivarModoTest,Boolean)
            If (Razon_Social Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Razon_Social")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Razon_Social,String)
            End If
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Direccion,String)
            End If
            If (Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Codigo_Postal,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Poblacion,String)
            End If
            If (Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Provincia,String)
            End If
            If (NIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(NIF,String)
            End If
            If (Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Telefono,String)
            End If
            If (Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Email,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Perfil,Decimal)
            If (Original_Nombre_Establicimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Establicimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Nombre_Establicimiento,String)
            End If
            If (Original_IP_Publica Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Publica")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_IP_Publica,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_MostrarDesc_SelecIdioma,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Terminal_Asociado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Tipo_Cierre,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Longitud,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Latitud,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_PuertoPublico,Decimal)
            If (Original_Login Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Login")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Login,String)
            End If
            If (Original_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Password,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_LlamarAlCamarero,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_PedirPagarPorSeparado,Boolean)
            If (Original_ImagenPortada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ImagenPortada")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_ImagenPortada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_RadioPermitido,Decimal)
            If (Original_Url_ConcidionesCompra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Url_ConcidionesCompra")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Url_ConcidionesCompra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_PermitirPagarPorPartes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Tipo_Funcionamiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_ActivarModoTest,Boolean)
            If (Original_Razon_Social Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Razon_Social")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Razon_Social,String)
            End If
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Direccion,String)
            End If
            If (Original_Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Codigo_Postal,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Poblacion,String)
            End If
            If (Original_Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Provincia,String)
            End If
            If (Original_NIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_NIF,String)
            End If
            If (Original_Telefono Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Telefono,String)
            End If
            If (Original_Email Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Email,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal Nombre_Establicimiento As String,  _
                    ByVal IP_Publica As String,  _
                    ByVal MostrarDesc_SelecIdioma As Boolean,  _
                    ByVal Empleado As Decimal,  _
                    ByVal Terminal_Asociado As Decimal,  _
                    ByVal Tipo_Cierre As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Longitud As Decimal,  _
                    ByVal Latitud As Decimal,  _
                    ByVal PuertoPublico As Decimal,  _
                    ByVal Login As String,  _
                    ByVal Password As String,  _
                    ByVal LlamarAlCamarero As Boolean,  _
                    ByVal PedirPagarPorSeparado As Boolean,  _
                    ByVal ImagenPortada As String,  _
                    ByVal RadioPermitido As Decimal,  _
                    ByVal Url_ConcidionesCompra As String,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal PermitirPagarPorPartes As Boolean,  _
                    ByVal Tipo_Funcionamiento As Decimal,  _
                    ByVal ActivarModoTest As Boolean,  _
                    ByVal Razon_Social As String,  _
                    ByVal Direccion As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Provincia As String,  _
                    ByVal NIF As String,  _
                    ByVal Telefono As String,  _
                    ByVal Email As String,  _
                    ByVal Original_Perfil As Decimal,  _
                    ByVal Original_Nombre_Establicimiento As String,  _
                    ByVal Original_IP_Publica As String,  _
                    ByVal Original_MostrarDesc_SelecIdioma As Boolean,  _
                    ByVal Original_Empleado As Decimal,  _
                    ByVal Original_Terminal_Asociado As Decimal,  _
                    ByVal Original_Tipo_Cierre As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Longitud As Decimal,  _
                    ByVal Original_Latitud As Decimal,  _
                    ByVal Original_PuertoPublico As Decimal,  _
                    ByVal Original_Login As String,  _
                    ByVal Original_Password As String,  _
                    ByVal Original_LlamarAlCamarero As Boolean,  _
                    ByVal Original_PedirPagarPorSeparado As Boolean,  _
                    ByVal Original_ImagenPortada As String,  _
                    ByVal Original_RadioPermitido As Decimal,  _
                    ByVal Original_Url_ConcidionesCompra As String,  _
                    ByVal Original_Forma_Pago As Decimal,  _
                    ByVal Original_PermitirPagarPorPartes As Boolean,  _
                    ByVal Original_Tipo_Funcionamiento As Decimal,  _
                    ByVal Original_ActivarModoTest As Boolean,  _
                    ByVal Original_Razon_Social As String,  _
                    ByVal Original_Direccion As String,  _
                    ByVal Original_Codigo_Postal As String,  _
                    ByVal Original_Poblacion As String,  _
                    ByVal Original_Provincia As String,  _
                    ByVal Original_NIF As String,  _
                    ByVal Original_Telefono As String,  _
                    ByVal Original_Email As String) As Integer
            Return Me.Update(Original_Perfil, Nombre_Establicimiento, IP_Publica, MostrarDesc_SelecIdioma, Empleado, Terminal_Asociado, Tipo_Cierre, Descripcion, Longitud, Latitud, PuertoPublico, Login, Password, LlamarAlCamarero, PedirPagarPorSeparado, ImagenPortada, RadioPermitido, Url_ConcidionesCompra, Forma_Pago, PermitirPagarPorPartes, Tipo_Funcionamiento, ActivarModoTest, Razon_Social, Direccion, Codigo_Postal, Poblacion, Provincia, NIF, Telefono, Email, Original_Perfil, Original_Nombre_Establicimiento, Original_IP_Publica, Original_MostrarDesc_SelecIdioma, Original_Empleado, Original_Terminal_Asociado, Original_Tipo_Cierre, Original_Descripcion, Original_Longitud, Original_Latitud, Original_PuertoPublico, Original_Login, Original_Password, Original_LlamarAlCamarero, Original_PedirPagarPorSeparado, Original_ImagenPortada, Original_RadioPermitido, Original_Url_ConcidionesCompra, Original_Forma_Pago, Original_PermitirPagarPorPartes, Original_Tipo_Funcionamiento, Original_ActivarModoTest, Original_Razon_Social, Original_Direccion, Original_Codigo_Postal, Original_Poblacion, Original_Provincia, Original_NIF, Original_Telefono, Original_Email)
        End Function
    End Class
    
End Namespace
