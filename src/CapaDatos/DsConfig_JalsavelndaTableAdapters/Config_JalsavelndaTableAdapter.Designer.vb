Namespace DsConfig_JalsavelndaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_JalsavelndaTableAdapter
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
            tableMapping.DataSetTable = "Config_Jalsavelnda"
            tableMapping.ColumnMappings.Add("Perfil", "Perfil")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Num_Perfil", "Num_Perfil")
            tableMapping.ColumnMappings.Add("Tipo_Precio", "Tipo_Precio")
            tableMapping.ColumnMappings.Add("Nombre_Establecimiento", "Nombre_Establecimiento")
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("MostrarDesc_SelecIdioma", "MostrarDesc_SelecIdioma")
            tableMapping.ColumnMappings.Add("TiempoParaCancelarComanda", "TiempoParaCancelarComanda")
            tableMapping.ColumnMappings.Add("Version_Demo", "Version_Demo")
            tableMapping.ColumnMappings.Add("Puerto_Comunicaciones", "Puerto_Comunicaciones")
            tableMapping.ColumnMappings.Add("Puerto_Servidor_Web", "Puerto_Servidor_Web")
            tableMapping.ColumnMappings.Add("IP_Entrada", "IP_Entrada")
            tableMapping.ColumnMappings.Add("Limite_Conexiones", "Limite_Conexiones")
            tableMapping.ColumnMappings.Add("Terminal_Asociado", "Terminal_Asociado")
            tableMapping.ColumnMappings.Add("Tipo_Cierre", "Tipo_Cierre")
            tableMapping.ColumnMappings.Add("IP_Servidor", "IP_Servidor")
            tableMapping.ColumnMappings.Add("PreciosPorSalon", "PreciosPorSalon")
            tableMapping.ColumnMappings.Add("MensajeComandaAceptada", "MensajeComandaAceptada")
            tableMapping.ColumnMappings.Add("TiempoMaximoSesion", "TiempoMaximoSesion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_Jalsavelnda] WHERE (([Perfil] = @Original_Perfil) AND ([Desc"& _ 
                "ripcion] = @Original_Descripcion) AND ([Num_Perfil] = @Original_Num_Perfil) AND "& _ 
                "([Tipo_Precio] = @Original_Tipo_Precio) AND ([Nombre_Establecimiento] = @Origina"& _ 
                "l_Nombre_Establecimiento) AND ([Empleado] = @Original_Empleado) AND ([MostrarDes"& _ 
                "c_SelecIdioma] = @Original_MostrarDesc_SelecIdioma) AND ([TiempoParaCancelarComan"& _ 
                "da] = @Original_TiempoParaCancelarComanda) AND ([Version_Demo] = @Original_Versio"& _ 
                "n_Demo) AND ([Puerto_Comunicaciones] = @Original_Puerto_Comunicaciones) AND ([Pu"& _ 
                "erto_Servidor_Web] = @Original_Puerto_Servidor_Web) AND ([IP_Entrada] = @Origina"& _ 
                "l_IP_Entrada) AND ([Limite_Conexiones] = @Original_Limite_Conexiones) AND ([Term"& _ 
                "inal_Asociado] = @Original_Terminal_Asociado) AND ([Tipo_Cierre] = @Original_Tipo"& _ 
                "_Cierre) AND ([IP_Servidor] = @Original_IP_Servidor) AND ([PreciosPorSalon] = @Or"& _ 
                "iginal_PreciosPorSalon) AND ([MensajeComandaAceptada] = @Original_MensajeComanda"& _ 
                "Aceptada) AND ([TiempoMaximoSesion] = @Original_TiempoMaximoSesion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TiempoParaCancelarComanda", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoParaCancelarComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Version_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version_Demo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Comunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Servidor_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Servidor_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Limite_Conexiones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Limite_Conexiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Asociado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Asociado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Cierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Cierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PreciosPorSalon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreciosPorSalon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MensajeComandaAceptada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MensajeComandaAceptada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TiempoMaximoSesion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoMaximoSesion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_Jalsavelnda] ([Perfil], [Descripcion], [Num_Perfil], [Tipo_Pr"& _ 
                "ecio], [Nombre_Establecimiento], [Empleado], [MostrarDesc_SelecIdioma], [Tiempo"& _ 
                "ParaCancelarComanda], [Version_Demo], [Puerto_Comunicaciones], [Puerto_Servidor_"& _ 
                "Web], [IP_Entrada], [Limite_Conexiones], [Terminal_Asociado], [Tipo_Cierre], [IP"& _ 
                "_Servidor], [PreciosPorSalon], [MensajeComandaAceptada], [TiempoMaximoSesion]) V"& _ 
                "ALUES (@Perfil, @Descripcion, @Num_Perfil, @Tipo_Precio, @Nombre_Establecimiento"& _ 
                ", @Empleado, @MostrarDesc_SelecIdioma, @TiempoParaCancelarComanda, @Version_Demo"& _ 
                ", @Puerto_Comunicaciones, @Puerto_Servidor_Web, @IP_Entrada, @Limite_Conexiones,"& _ 
                " @Terminal_Asociado, @Tipo_Cierre, @IP_Servidor, @PreciosPorSalon, @MensajeComand"& _ 
                "aAceptada, @TiempoMaximoSesion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Perfil, Descripcion, Num_Perfil, Tipo_Precio,"& _ 
                " Nombre_Establecimiento, Empleado, MostrarDesc_SelecIdioma, TiempoParaCancelarCo"& _ 
                "manda, Version_Demo, Puerto_Comunicaciones, Puerto_Servidor_Web, IP_Entrada, Lim"& _ 
                "ite_Conexiones, Terminal_Asociado, Tipo_Cierre, IP_Servidor, PreciosPorSalon, Me"& _ 
                "nsajeComandaAceptada, TiempoMaximoSesion FROM Config_Jalsavelnda WHERE (Perfil = "& _ 
                "@Perfil)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TiempoParaCancelarComanda", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoParaCancelarComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Version_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version_Demo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Comunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Servidor_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Servidor_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Limite_Conexiones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Limite_Conexiones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Asociado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Asociado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Cierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Cierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreciosPorSalon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreciosPorSalon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MensajeComandaAceptada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MensajeComandaAceptada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TiempoMaximoSesion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoMaximoSesion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_Jalsavelnda] SET [Perfil] = @Perfil, [Descripcion] = @Descripcion,"& _ 
                " [Num_Perfil] = @Num_Perfil, [Tipo_Precio] = @Tipo_Precio, [Nombre_Establecimien"& _ 
                "to] = @Nombre_Establecimiento, [Empleado] = @Empleado, [MostrarDesc_SelecIdioma]"& _ 
                " = @MostrarDesc_SelecIdioma, [TiempoParaCancelarComanda] = @TiempoParaCancelarCo"& _ 
                "manda, [Version_Demo] = @Version_Demo, [Puerto_Comunicaciones] = @Puerto_Comunic"& _ 
                "aciones, [Puerto_Servidor_Web] = @Puerto_Servidor_Web, [IP_Entrada] = @IP_Entrad"& _ 
                "a, [Limite_Conexiones] = @Limite_Conexiones, [Terminal_Asociado] = @Terminal_Aso"& _ 
                "ciado, [Tipo_Cierre] = @Tipo_Cierre, [IP_Servidor] = @IP_Servidor, [PreciosPorSal"& _ 
                "on] = @PreciosPorSalon, [MensajeComandaAceptada] = @MensajeComandaAceptada, [Tiem"& _ 
                "poMaximoSesion] = @TiempoMaximoSesion WHERE (([Perfil] = @Original_Perfil) AND (["& _ 
                "Descripcion] = @Original_Descripcion) AND ([Num_Perfil] = @Original_Num_Perfil) "& _ 
                "AND ([Tipo_Precio] = @Original_Tipo_Precio) AND ([Nombre_Establecimiento] = @Ori"& _ 
                "ginal_Nombre_Establecimiento) AND ([Empleado] = @Original_Empleado) AND ([M"& _ 
                "ostrarDesc_SelecIdioma] = @Original_MostrarDesc_SelecIdioma) AND ([TiempoParaCan"& _ 
                "celarComanda] = @Original_TiempoParaCancelarComanda) AND ([Version_Demo] = @Orig"& _ 
                "inal_Version_Demo) AND ([Puerto_Comunicaciones] = @Original_Puerto_Comunicacione"& _ 
                "s) AND ([Puerto_Servidor_Web] = @Original_Puerto_Servidor_Web) AND ([IP_Entrada]"& _ 
                " = @Original_IP_Entrada) AND ([Limite_Conexiones] = @Original_Limite_Conexiones)"& _ 
                " AND ([Terminal_Asociado] = @Original_Terminal_Asociado) AND ([Tipo_Cierre] = @Or"& _ 
                "iginal_Tipo_Cierre) AND ([IP_Servidor] = @Original_IP_Servidor) AND ([PreciosPorS"& _ 
                "alon] = @Original_PreciosPorSalon) AND ([MensajeComandaAceptada] = @Original_Mens"& _ 
                "ajeComandaAceptada) AND ([TiempoMaximoSesion] = @Original_TiempoMaximoSesion));"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Perfil, Descripcion, Num_Perfil, Tipo_Precio, Nombre_Es"& _ 
                "tablecimiento, Empleado, MostrarDesc_SelecIdioma, TiempoParaCancelarComanda, Ver"& _ 
                "sion_Demo, Puerto_Comunicaciones, Puerto_Servidor_Web, IP_Entrada, Limite_Conexio"& _ 
                "nes, Terminal_Asociado, Tipo_Cierre, IP_Servidor, PreciosPorSalon, MensajeComand"& _ 
                "aAceptada, TiempoMaximoSesion FROM Config_Jalsavelnda WHERE (Perfil = @Perfil)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TiempoParaCancelarComanda", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoParaCancelarComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Version_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version_Demo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Comunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Servidor_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Servidor_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Limite_Conexiones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Limite_Conexiones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Asociado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Asociado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Cierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Cierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Servidor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreciosPorSalon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreciosPorSalon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MensajeComandaAceptada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MensajeComandaAceptada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TiempoMaximoSesion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoMaximoSesion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarDesc_SelecIdioma", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarDesc_SelecIdioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TiempoParaCancelarComanda", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoParaCancelarComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Version_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Version_Demo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Comunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Servidor_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Servidor_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Limite_Conexiones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Limite_Conexiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Asociado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Asociado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Cierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Cierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Servidor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Servidor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PreciosPorSalon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreciosPorSalon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MensajeComandaAceptada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MensajeComandaAceptada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TiempoMaximoSesion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TiempoMaximoSesion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Perfil, Descripcion, Num_Perfil, Tipo_Precio, Nombre_Establecimiento"& _ 
                ", Empleado, MostrarDesc_SelecIdioma, TiempoParaCancelarComanda, Version_Demo, Pue"& _ 
                "rto_Comunicaciones, Puerto_Servidor_Web, IP_Entrada, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "        Limite_Conexiones, Terminal_Asociado, Tipo_Cierre, IP_Servidor, PreciosPorSa"& _ 
                "lon, MensajeComandaAceptada, TiempoMaximoSesion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FR"& _ 
                "OM            Config_Jalsavelnda"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfig_Jalsavelnda.Config_JalsavelndaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfig_Jalsavelnda.Config_JalsavelndaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfig_Jalsavelnda.Config_JalsavelndaDataTable = New DsConfig_Jalsavelnda.Config_JalsavelndaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfig_Jalsavelnda.Config_JalsavelndaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfig_Jalsavelnda) As Integer
            Return Me.Adapter.Update(dataSet, "Config_Jalsavelnda")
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
        Public Overloads Overridable Function Delete(ByVal Original_Perfil As Decimal, ByVal Original_Descripcion As String, ByVal Original_Num_Perfil As Decimal, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Nombre_Establecimiento As String, ByVal Original_Empleado As Decimal, ByVal Original_MostrarDesc_SelecIdioma As Boolean, ByVal Original_TiempoParaCancelarComanda As Date, ByVal Original_Version_Demo As Boolean, ByVal Original_Puerto_Comunicaciones As Decimal, ByVal Original_Puerto_Servidor_Web As Decimal, ByVal Original_IP_Entrada As String, ByVal Original_Limite_Conexiones As Decimal, ByVal Original_Terminal_Asociado As Decimal, ByVal Original_Tipo_Cierre As Decimal, ByVal Original_IP_Servidor As String, ByVal Original_PreciosPorSalon As Boolean, ByVal Original_MensajeComandaAceptada As Boolean, ByVal Original_TiempoMaximoSesion As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Perfil,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Num_Perfil,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Tipo_Precio,Decimal)
            If (Original_Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Establecimiento")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Nombre_Establecimiento,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_MostrarDesc_SelecIdioma,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_TiempoParaCancelarComanda,Date)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Version_Demo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Puerto_Comunicaciones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Puerto_Servidor_Web,Decimal)
            If (Original_IP_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Entrada")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_IP_Entrada,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Limite_Conexiones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Terminal_Asociado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Tipo_Cierre,Decimal)
            If (Original_IP_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Servidor")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_IP_Servidor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_PreciosPorSalon,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_MensajeComandaAceptada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_TiempoMaximoSesion,Date)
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
        Public Overloads Overridable Function Insert(ByVal Perfil As Decimal, ByVal Descripcion As String, ByVal Num_Perfil As Decimal, ByVal Tipo_Precio As Decimal, ByVal Nombre_Establecimiento As String, ByVal Empleado As Decimal, ByVal MostrarDesc_SelecIdioma As Boolean, ByVal TiempoParaCancelarComanda As Date, ByVal Version_Demo As Boolean, ByVal Puerto_Comunicaciones As Decimal, ByVal Puerto_Servidor_Web As Decimal, ByVal IP_Entrada As String, ByVal Limite_Conexiones As Decimal, ByVal Terminal_Asociado As Decimal, ByVal Tipo_Cierre As Decimal, ByVal IP_Servidor As String, ByVal PreciosPorSalon As Boolean, ByVal MensajeComandaAceptada As Boolean, ByVal TiempoMaximoSesion As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Perfil,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Num_Perfil,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Tipo_Precio,Decimal)
            If (Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Establecimiento")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Nombre_Establecimiento,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(MostrarDesc_SelecIdioma,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(TiempoParaCancelarComanda,Date)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Version_Demo,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Puerto_Comunicaciones,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Puerto_Servidor_Web,Decimal)
            If (IP_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Entrada")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(IP_Entrada,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Limite_Conexiones,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Terminal_Asociado,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Tipo_Cierre,Decimal)
            If (IP_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Servidor")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(IP_Servidor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(PreciosPorSalon,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(MensajeComandaAceptada,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(TiempoMaximoSesion,Date)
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
        Public Overloads Overridable Function Update(ByVal Perfil As Decimal, ByVal Descripcion As String, ByVal Num_Perfil As Decimal, ByVal Tipo_Precio As Decimal, ByVal Nombre_Establecimiento As String, ByVal Empleado As Decimal, ByVal MostrarDesc_SelecIdioma As Boolean, ByVal TiempoParaCancelarComanda As Date, ByVal Version_Demo As Boolean, ByVal Puerto_Comunicaciones As Decimal, ByVal Puerto_Servidor_Web As Decimal, ByVal IP_Entrada As String, ByVal Limite_Conexiones As Decimal, ByVal Terminal_Asociado As Decimal, ByVal Tipo_Cierre As Decimal, ByVal IP_Servidor As String, ByVal PreciosPorSalon As Boolean, ByVal MensajeComandaAceptada As Boolean, ByVal TiempoMaximoSesion As Date, ByVal Original_Perfil As Decimal, ByVal Original_Descripcion As String, ByVal Original_Num_Perfil As Decimal, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Nombre_Establecimiento As String, ByVal Original_Empleado As Decimal, ByVal Original_MostrarDesc_SelecIdioma As Boolean, ByVal Original_TiempoParaCancelarComanda As Date, ByVal Original_Version_Demo As Boolean, ByVal Original_Puerto_Comunicaciones As Decimal, ByVal Original_Puerto_Servidor_Web As Decimal, ByVal Original_IP_Entrada As String, ByVal Original_Limite_Conexiones As Decimal, ByVal Original_Terminal_Asociado As Decimal, ByVal Original_Tipo_Cierre As Decimal, ByVal Original_IP_Servidor As String, ByVal Original_PreciosPorSalon As Boolean, ByVal Original_MensajeComandaAceptada As Boolean, ByVal Original_TiempoMaximoSesion As Date) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Perfil,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Num_Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Tipo_Precio,Decimal)
            If (Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Establecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Nombre_Establecimiento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MostrarDesc_SelecIdioma,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(TiempoParaCancelarComanda,Date)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Version_Demo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Puerto_Comunicaciones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Puerto_Servidor_Web,Decimal)
            If (IP_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Entrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(IP_Entrada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Limite_Conexiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Terminal_Asociado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Tipo_Cierre,Decimal)
            If (IP_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(IP_Servidor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(PreciosPorSalon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MensajeComandaAceptada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(TiempoMaximoSesion,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Perfil,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Num_Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Tipo_Precio,Decimal)
            If (Original_Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Establecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Nombre_Establecimiento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_MostrarDesc_SelecIdioma,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_TiempoParaCancelarComanda,Date)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Version_Demo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Puerto_Comunicaciones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Puerto_Servidor_Web,Decimal)
            If (Original_IP_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Entrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_IP_Entrada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Limite_Conexiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Terminal_Asociado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Tipo_Cierre,Decimal)
            If (Original_IP_Servidor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Servidor")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_IP_Servidor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_PreciosPorSalon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_MensajeComandaAceptada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_TiempoMaximoSesion,Date)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Num_Perfil As Decimal, ByVal Tipo_Precio As Decimal, ByVal Nombre_Establecimiento As String, ByVal Empleado As Decimal, ByVal MostrarDesc_SelecIdioma As Boolean, ByVal TiempoParaCancelarComanda As Date, ByVal Version_Demo As Boolean, ByVal Puerto_Comunicaciones As Decimal, ByVal Puerto_Servidor_Web As Decimal, ByVal IP_Entrada As String, ByVal Limite_Conexiones As Decimal, ByVal Terminal_Asociado As Decimal, ByVal Tipo_Cierre As Decimal, ByVal IP_Servidor As String, ByVal PreciosPorSalon As Boolean, ByVal MensajeComandaAceptada As Boolean, ByVal TiempoMaximoSesion As Date, ByVal Original_Perfil As Decimal, ByVal Original_Descripcion As String, ByVal Original_Num_Perfil As Decimal, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Nombre_Establecimiento As String, ByVal Original_Empleado As Decimal, ByVal Original_MostrarDesc_SelecIdioma As Boolean, ByVal Original_TiempoParaCancelarComanda As Date, ByVal Original_Version_Demo As Boolean, ByVal Original_Puerto_Comunicaciones As Decimal, ByVal Original_Puerto_Servidor_Web As Decimal, ByVal Original_IP_Entrada As String, ByVal Original_Limite_Conexiones As Decimal, ByVal Original_Terminal_Asociado As Decimal, ByVal Original_Tipo_Cierre As Decimal, ByVal Original_IP_Servidor As String, ByVal Original_PreciosPorSalon As Boolean, ByVal Original_MensajeComandaAceptada As Boolean, ByVal Original_TiempoMaximoSesion As Date) As Integer
            Return Me.Update(Original_Perfil, Descripcion, Num_Perfil, Tipo_Precio, Nombre_Establecimiento, Empleado, MostrarDesc_SelecIdioma, TiempoParaCancelarComanda, Version_Demo, Puerto_Comunicaciones, Puerto_Servidor_Web, IP_Entrada, Limite_Conexiones, Terminal_Asociado, Tipo_Cierre, IP_Servidor, PreciosPorSalon, MensajeComandaAceptada, TiempoMaximoSesion, Original_Perfil, Original_Descripcion, Original_Num_Perfil, Original_Tipo_Precio, Original_Nombre_Establecimiento, Original_Empleado, Original_MostrarDesc_SelecIdioma, Original_TiempoParaCancelarComanda, Original_Version_Demo, Original_Puerto_Comunicaciones, Original_Puerto_Servidor_Web, Original_IP_Entrada, Original_Limite_Conexiones, Original_Terminal_Asociado, Original_Tipo_Cierre, Original_IP_Servidor, Original_PreciosPorSalon, Original_MensajeComandaAceptada, Original_TiempoMaximoSesion)
        End Function
    End Class
    
End Namespace
