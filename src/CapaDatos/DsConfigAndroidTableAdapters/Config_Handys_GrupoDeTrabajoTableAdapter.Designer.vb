Namespace DsConfigAndroidTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_Handys_GrupoDeTrabajoTableAdapter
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
            tableMapping.DataSetTable = "Config_Handys_GrupoDeTrabajo"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("CodGrupoTrabajo", "CodGrupoTrabajo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Grupo_Activo", "Grupo_Activo")
            tableMapping.ColumnMappings.Add("Num_Perfil_DepArt", "Num_Perfil_DepArt")
            tableMapping.ColumnMappings.Add("Tipo_Documento", "Tipo_Documento")
            tableMapping.ColumnMappings.Add("Impresora", "Impresora")
            tableMapping.ColumnMappings.Add("Diseno", "Diseno")
            tableMapping.ColumnMappings.Add("Impresora_Comprobante", "Impresora_Comprobante")
            tableMapping.ColumnMappings.Add("Diseno_Comprobante", "Diseno_Comprobante")
            tableMapping.ColumnMappings.Add("Salon1", "Salon1")
            tableMapping.ColumnMappings.Add("Salon2", "Salon2")
            tableMapping.ColumnMappings.Add("Salon3", "Salon3")
            tableMapping.ColumnMappings.Add("Salon4", "Salon4")
            tableMapping.ColumnMappings.Add("Salon5", "Salon5")
            tableMapping.ColumnMappings.Add("Peticion_Comensales", "Peticion_Comensales")
            tableMapping.ColumnMappings.Add("Aplicar_Hora_Feliz", "Aplicar_Hora_Feliz")
            tableMapping.ColumnMappings.Add("Edicion_Aut_Menu", "Edicion_Aut_Menu")
            tableMapping.ColumnMappings.Add("Edicion_Aut_FastFood", "Edicion_Aut_FastFood")
            tableMapping.ColumnMappings.Add("Peticion_Cambio", "Peticion_Cambio")
            tableMapping.ColumnMappings.Add("Tipo_Visualizacion_Comanda", "Tipo_Visualizacion_Comanda")
            tableMapping.ColumnMappings.Add("Pago_Directo", "Pago_Directo")
            tableMapping.ColumnMappings.Add("No_Permitir_Cambio_Empleado_Por_Operacion", "No_Permitir_Cambio_Empleado_Por_Operacion")
            tableMapping.ColumnMappings.Add("Obligatorio_EntrarComensales", "Obligatorio_EntrarComensales")
            tableMapping.ColumnMappings.Add("Utilizar_FormasDePago_DelTpv", "Utilizar_FormasDePago_DelTpv")
            tableMapping.ColumnMappings.Add("Permitir_Cobrar", "Permitir_Cobrar")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_Handys_GrupoDeTrabajo] WHERE (([Terminal] = @Original_Termina"& _ 
                "l) AND ([CodGrupoTrabajo] = @Original_CodGrupoTrabajo) AND ([Descripcion] = @Ori"& _ 
                "ginal_Descripcion) AND ([Grupo_Activo] = @Original_Grupo_Activo) AND ([Num_Perfi"& _ 
                "l_DepArt] = @Original_Num_Perfil_DepArt) AND ([Tipo_Documento] = @Original_Tipo_"& _ 
                "Documento) AND ([Impresora] = @Original_Impresora) AND ([Diseno] = @Original_Dis"& _ 
                "eno) AND ([Impresora_Comprobante] = @Original_Impresora_Comprobante) AND ([Disen"& _ 
                "o_Comprobante] = @Original_Diseno_Comprobante) AND ([Salon1] = @Original_Salon1)"& _ 
                " AND ([Salon2] = @Original_Salon2) AND ([Salon3] = @Original_Salon3) AND ([Salon4"& _ 
                "] = @Original_Salon4) AND ([Salon5] = @Original_Salon5) AND ([Peticion_Comensales"& _ 
                "] = @Original_Peticion_Comensales) AND ([Aplicar_Hora_Feliz] = @Original_Aplicar"& _ 
                "_Hora_Feliz) AND ([Edicion_Aut_Menu] = @Original_Edicion_Aut_Menu) AND ([Edicion"& _ 
                "_Aut_FastFood] = @Original_Edicion_Aut_FastFood) AND ([Peticion_Cambio] = @Origin"& _ 
                "al_Peticion_Cambio) AND ([Tipo_Visualizacion_Comanda] = @Original_Tipo_Visualizac"& _ 
                "ion_Comanda) AND ([Pago_Directo] = @Original_Pago_Directo) AND ([No_Permitir_Cam"& _ 
                "bio_Empleado_Por_Operacion] = @Original_No_Permitir_Cambio_Empleado_Por_Operacio"& _ 
                "n) AND ([Obligatorio_EntrarComensales] = @Original_Obligatorio_EntrarComensales)"& _ 
                " AND ([Utilizar_FormasDePago_DelTpv] = @Original_Utilizar_FormasDePago_DelTpv) A"& _ 
                "ND ([Permitir_Cobrar] = @Original_Permitir_Cobrar))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupoTrabajo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodGrupoTrabajo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Comprobante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Comprobante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Visualizacion_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Visualizacion_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Utilizar_FormasDePago_DelTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_FormasDePago_DelTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Cobrar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Cobrar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_Handys_GrupoDeTrabajo] ([Terminal], [CodGrupoTrabajo], [Descr"& _ 
                "ipcion], [Grupo_Activo], [Num_Perfil_DepArt], [Tipo_Documento], [Impresora], [Di"& _ 
                "seno], [Impresora_Comprobante], [Diseno_Comprobante], [Salon1], [Salon2], [Salon"& _ 
                "3], [Salon4], [Salon5], [Peticion_Comensales], [Aplicar_Hora_Feliz], [Edicion_Au"& _ 
                "t_Menu], [Edicion_Aut_FastFood], [Peticion_Cambio], [Tipo_Visualizacion_Comanda]"& _ 
                ", [Pago_Directo], [No_Permitir_Cambio_Empleado_Por_Operacion], [Obligatorio_Entr"& _ 
                "arComensales], [Utilizar_FormasDePago_DelTpv], [Permitir_Cobrar]) VALUES (@Termi"& _ 
                "nal, @CodGrupoTrabajo, @Descripcion, @Grupo_Activo, @Num_Perfil_DepArt, @Tipo_Do"& _ 
                "cumento, @Impresora, @Diseno, @Impresora_Comprobante, @Diseno_Comprobante, @Salo"& _ 
                "n1, @Salon2, @Salon3, @Salon4, @Salon5, @Peticion_Comensales, @Aplicar_Hora_Feliz"& _ 
                ", @Edicion_Aut_Menu, @Edicion_Aut_FastFood, @Peticion_Cambio, @Tipo_Visualizacio"& _ 
                "n_Comanda, @Pago_Directo, @No_Permitir_Cambio_Empleado_Por_Operacion, @Obligator"& _ 
                "io_EntrarComensales, @Utilizar_FormasDePago_DelTpv, @Permitir_Cobrar);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, CodGrupoTrabajo, De"& _ 
                "scripcion, Grupo_Activo, Num_Perfil_DepArt, Tipo_Documento, Impresora, Diseno, I"& _ 
                "mpresora_Comprobante, Diseno_Comprobante, Salon1, Salon2, Salon3, Salon4, Salon5"& _ 
                ", Peticion_Comensales, Aplicar_Hora_Feliz, Edicion_Aut_Menu, Edicion_Aut_FastFoo"& _ 
                "d, Peticion_Cambio, Tipo_Visualizacion_Comanda, Pago_Directo, No_Permitir_Cambio"& _ 
                "_Empleado_Por_Operacion, Obligatorio_EntrarComensales, Utilizar_FormasDePago_Del"& _ 
                "Tpv, Permitir_Cobrar FROM Config_Handys_GrupoDeTrabajo WHERE (CodGrupoTrabajo = @"& _ 
                "CodGrupoTrabajo) AND (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupoTrabajo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodGrupoTrabajo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Comprobante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Comprobante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Visualizacion_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Visualizacion_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Utilizar_FormasDePago_DelTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_FormasDePago_DelTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Cobrar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Cobrar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_Handys_GrupoDeTrabajo] SET [Terminal] = @Terminal, [CodGrupoTrabaj"& _ 
                "o] = @CodGrupoTrabajo, [Descripcion] = @Descripcion, [Grupo_Activo] = @Grupo_Act"& _ 
                "ivo, [Num_Perfil_DepArt] = @Num_Perfil_DepArt, [Tipo_Documento] = @Tipo_Document"& _ 
                "o, [Impresora] = @Impresora, [Diseno] = @Diseno, [Impresora_Comprobante] = @Impre"& _ 
                "sora_Comprobante, [Diseno_Comprobante] = @Diseno_Comprobante, [Salon1] = @Salon1"& _ 
                ", [Salon2] = @Salon2, [Salon3] = @Salon3, [Salon4] = @Salon4, [Salon5] = @Salon5,"& _ 
                " [Peticion_Comensales] = @Peticion_Comensales, [Aplicar_Hora_Feliz] = @Aplicar_Ho"& _ 
                "ra_Feliz, [Edicion_Aut_Menu] = @Edicion_Aut_Menu, [Edicion_Aut_FastFood] = @Edici"& _ 
                "on_Aut_FastFood, [Peticion_Cambio] = @Peticion_Cambio, [Tipo_Visualizacion_Coman"& _ 
                "da] = @Tipo_Visualizacion_Comanda, [Pago_Directo] = @Pago_Directo, [No_Permitir_"& _ 
                "Cambio_Empleado_Por_Operacion] = @No_Permitir_Cambio_Empleado_Por_Operacion, [Obl"& _ 
                "igatorio_EntrarComensales] = @Obligatorio_EntrarComensales, [Utilizar_FormasDePag"& _ 
                "o_DelTpv] = @Utilizar_FormasDePago_DelTpv, [Permitir_Cobrar] = @Permitir_Cobrar "& _ 
                "WHERE (([Terminal] = @Original_Terminal) AND ([CodGrupoTrabajo] = @Original_CodG"& _ 
                "rupoTrabajo) AND ([Descripcion] = @Original_Descripcion) AND ([Grupo_Activo] = @O"& _ 
                "riginal_Grupo_Activo) AND ([Num_Perfil_DepArt] = @Original_Num_Perfil_DepArt) AND"& _ 
                " ([Tipo_Documento] = @Original_Tipo_Documento) AND ([Impresora] = @Original_Impre"& _ 
                "sora) AND ([Diseno] = @Original_Diseno) AND ([Impresora_Comprobante] = @Original"& _ 
                "_Impresora_Comprobante) AND ([Diseno_Comprobante] = @Original_Diseno_Comprobante)"& _ 
                " AND ([Salon1] = @Original_Salon1) AND ([Salon2] = @Original_Salon2) AND ([Salon3"& _ 
                "] = @Original_Salon3) AND ([Salon4] = @Original_Salon4) AND ([Salon5] = @Original"& _ 
                "_Salon5) AND ([Peticion_Comensales] = @Original_Peticion_Comensales) AND ([Aplica"& _ 
                "r_Hora_Feliz] = @Original_Aplicar_Hora_Feliz) AND ([Edicion_Aut_Menu] = @Original"& _ 
                "_Edicion_Aut_Menu) AND ([Edicion_Aut_FastFood] = @Original_Edicion_Aut_FastFood)"& _ 
                " AND ([Peticion_Cambio] = @Original_Peticion_Cambio) AND ([Tipo_Visualizacion_Co"& _ 
                "manda] = @Original_Tipo_Visualizacion_Comanda) AND ([Pago_Directo] = @Original_Pa"& _ 
                "go_Directo) AND ([No_Permitir_Cambio_Empleado_Por_Operacion] = @Original_No_Permi"& _ 
                "tir_Cambio_Empleado_Por_Operacion) AND ([Obligatorio_EntrarComensales] = @Origina"& _ 
                "l_Obligatorio_EntrarComensales) AND ([Utilizar_FormasDePago_DelTpv] = @Original_U"& _ 
                "tilizar_FormasDePago_DelTpv) AND ([Permitir_Cobrar] = @Original_Permitir_Cobrar))"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, CodGrupoTrabajo, Descripcion, Grupo_Activo, Num_Perf"& _ 
                "il_DepArt, Tipo_Documento, Impresora, Diseno, Impresora_Comprobante, Diseno_Comp"& _ 
                "robante, Salon1, Salon2, Salon3, Salon4, Salon5, Peticion_Comensales, Aplicar_Hor"& _ 
                "a_Feliz, Edicion_Aut_Menu, Edicion_Aut_FastFood, Peticion_Cambio, Tipo_Visualiza"& _ 
                "cion_Comanda, Pago_Directo, No_Permitir_Cambio_Empleado_Por_Operacion, Obligator"& _ 
                "io_EntrarComensales, Utilizar_FormasDePago_DelTpv, Permitir_Cobrar FROM Config_Ha"& _ 
                "ndys_GrupoDeTrabajo WHERE (CodGrupoTrabajo = @CodGrupoTrabajo) AND (Terminal = @T"& _ 
                "erminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodGrupoTrabajo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodGrupoTrabajo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Comprobante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Comprobante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Visualizacion_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Visualizacion_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Utilizar_FormasDePago_DelTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_FormasDePago_DelTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Cobrar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Cobrar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodGrupoTrabajo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodGrupoTrabajo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grupo_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Comprobante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Comprobante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Visualizacion_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Visualizacion_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Utilizar_FormasDePago_DelTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_FormasDePago_DelTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Cobrar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Cobrar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, CodGrupoTrabajo, Descripcion, Grupo_Activo, Num_Perfil_"& _ 
                "DepArt, Tipo_Documento, Impresora, Diseno, Impresora_Comprobante, Diseno_Comprob"& _ 
                "ante, Salon1, Salon2, Salon3, Salon4, Salon5, Peticion_Comensales, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "      Aplicar_Hora_Feliz, Edicion_Aut_Menu, Edicion_Aut_FastFood, Peticion_Camb"& _ 
                "io, Tipo_Visualizacion_Comanda, Pago_Directo, No_Permitir_Cambio_Empleado_Por_Op"& _ 
                "eracion, Obligatorio_EntrarComensales, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Utilizar_FormasDePago_DelTpv, Permitir_Cobrar"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_Han"& _ 
                "dys_GrupoDeTrabajo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigAndroid.Config_Handys_GrupoDeTrabajoDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigAndroid.Config_Handys_GrupoDeTrabajoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigAndroid.Config_Handys_GrupoDeTrabajoDataTable = New DsConfigAndroid.Config_Handys_GrupoDeTrabajoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigAndroid.Config_Handys_GrupoDeTrabajoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigAndroid) As Integer
            Return Me.Adapter.Update(dataSet, "Config_Handys_GrupoDeTrabajo")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_CodGrupoTrabajo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Grupo_Activo As Boolean, ByVal Original_Num_Perfil_DepArt As Decimal, ByVal Original_Tipo_Documento As Decimal, ByVal Original_Impresora As Decimal, ByVal Original_Diseno As String, ByVal Original_Impresora_Comprobante As Decimal, ByVal Original_Diseno_Comprobante As String, ByVal Original_Salon1 As Decimal, ByVal Original_Salon2 As Decimal, ByVal Original_Salon3 As Decimal, ByVal Original_Salon4 As Decimal, ByVal Original_Salon5 As Decimal, ByVal Original_Peticion_Comensales As Boolean, ByVal Original_Aplicar_Hora_Feliz As Boolean, ByVal Original_Edicion_Aut_Menu As Boolean, ByVal Original_Edicion_Aut_FastFood As Boolean, ByVal Original_Peticion_Cambio As Boolean, ByVal Original_Tipo_Visualizacion_Comanda As Decimal, ByVal Original_Pago_Directo As Decimal, ByVal Original_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal Original_Obligatorio_EntrarComensales As Boolean, ByVal Original_Utilizar_FormasDePago_DelTpv As Boolean, ByVal Original_Permitir_Cobrar As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_CodGrupoTrabajo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Grupo_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Num_Perfil_DepArt,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Tipo_Documento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Impresora,Decimal)
            If (Original_Diseno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Diseno,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Impresora_Comprobante,Decimal)
            If (Original_Diseno_Comprobante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Comprobante")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Diseno_Comprobante,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Salon1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Salon2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Salon3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Salon4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Salon5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Peticion_Comensales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Edicion_Aut_Menu,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Peticion_Cambio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Tipo_Visualizacion_Comanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Pago_Directo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Utilizar_FormasDePago_DelTpv,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Permitir_Cobrar,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal CodGrupoTrabajo As Decimal, ByVal Descripcion As String, ByVal Grupo_Activo As Boolean, ByVal Num_Perfil_DepArt As Decimal, ByVal Tipo_Documento As Decimal, ByVal Impresora As Decimal, ByVal Diseno As String, ByVal Impresora_Comprobante As Decimal, ByVal Diseno_Comprobante As String, ByVal Salon1 As Decimal, ByVal Salon2 As Decimal, ByVal Salon3 As Decimal, ByVal Salon4 As Decimal, ByVal Salon5 As Decimal, ByVal Peticion_Comensales As Boolean, ByVal Aplicar_Hora_Feliz As Boolean, ByVal Edicion_Aut_Menu As Boolean, ByVal Edicion_Aut_FastFood As Boolean, ByVal Peticion_Cambio As Boolean, ByVal Tipo_Visualizacion_Comanda As Decimal, ByVal Pago_Directo As Decimal, ByVal No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal Obligatorio_EntrarComensales As Boolean, ByVal Utilizar_FormasDePago_DelTpv As Boolean, ByVal Permitir_Cobrar As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(CodGrupoTrabajo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Grupo_Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Num_Perfil_DepArt,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Tipo_Documento,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Impresora,Decimal)
            If (Diseno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Diseno,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Impresora_Comprobante,Decimal)
            If (Diseno_Comprobante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Comprobante")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Diseno_Comprobante,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Salon1,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Salon2,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Salon3,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Salon4,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Salon5,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Peticion_Comensales,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Edicion_Aut_Menu,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Edicion_Aut_FastFood,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Peticion_Cambio,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Tipo_Visualizacion_Comanda,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Pago_Directo,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Utilizar_FormasDePago_DelTpv,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Permitir_Cobrar,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal CodGrupoTrabajo As Decimal, ByVal Descripcion As String, ByVal Grupo_Activo As Boolean, ByVal Num_Perfil_DepArt As Decimal, ByVal Tipo_Documento As Decimal, ByVal Impresora As Decimal, ByVal Diseno As String, ByVal Impresora_Comprobante As Decimal, ByVal Diseno_Comprobante As String, ByVal Salon1 As Decimal, ByVal Salon2 As Decimal, ByVal Salon3 As Decimal, ByVal Salon4 As Decimal, ByVal Salon5 As Decimal, ByVal Peticion_Comensales As Boolean, ByVal Aplicar_Hora_Feliz As Boolean, ByVal Edicion_Aut_Menu As Boolean, ByVal Edicion_Aut_FastFood As Boolean, ByVal Peticion_Cambio As Boolean, ByVal Tipo_Visualizacion_Comanda As Decimal, ByVal Pago_Directo As Decimal, ByVal No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal Obligatorio_EntrarComensales As Boolean, ByVal Utilizar_FormasDePago_DelTpv As Boolean, ByVal Permitir_Cobrar As Boolean, ByVal Original_Terminal As Decimal, ByVal Original_CodGrupoTrabajo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Grupo_Activo As Boolean, ByVal Original_Num_Perfil_DepArt As Decimal, ByVal Original_Tipo_Documento As Decimal, ByVal Original_Impresora As Decimal, ByVal Original_Diseno As String, ByVal Original_Impresora_Comprobante As Decimal, ByVal Original_Diseno_Comprobante As String, ByVal Original_Salon1 As Decimal, ByVal Original_Salon2 As Decimal, ByVal Original_Salon3 As Decimal, ByVal Original_Salon4 As Decimal, ByVal Original_Salon5 As Decimal, ByVal Original_Peticion_Comensales As Boolean, ByVal Original_Aplicar_Hora_Feliz As Boolean, ByVal Original_Edicion_Aut_Menu As Boolean, ByVal Original_Edicion_Aut_FastFood As Boolean, ByVal Original_Peticion_Cambio As Boolean, ByVal Original_Tipo_Visualizacion_Comanda As Decimal, ByVal Original_Pago_Directo As Decimal, ByVal Original_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal Original_Obligatorio_EntrarComensales As Boolean, ByVal Original_Utilizar_FormasDePago_DelTpv As Boolean, ByVal Original_Permitir_Cobrar As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CodGrupoTrabajo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Grupo_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Num_Perfil_DepArt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Tipo_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Impresora,Decimal)
            If (Diseno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Diseno,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Impresora_Comprobante,Decimal)
            If (Diseno_Comprobante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Comprobante")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Diseno_Comprobante,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Salon1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Salon2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Salon3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Salon4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Salon5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Peticion_Comensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Edicion_Aut_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Edicion_Aut_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Peticion_Cambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Tipo_Visualizacion_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Pago_Directo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Utilizar_FormasDePago_DelTpv,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Permitir_Cobrar,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_CodGrupoTrabajo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Grupo_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Num_Perfil_DepArt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Tipo_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Impresora,Decimal)
            If (Original_Diseno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Diseno,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Impresora_Comprobante,Decimal)
            If (Original_Diseno_Comprobante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Comprobante")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Diseno_Comprobante,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Salon1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Salon2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Salon3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Salon4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Salon5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Peticion_Comensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Edicion_Aut_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Peticion_Cambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Tipo_Visualizacion_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Pago_Directo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_No_Permitir_Cambio_Empleado_Por_Operacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Utilizar_FormasDePago_DelTpv,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Permitir_Cobrar,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Grupo_Activo As Boolean, ByVal Num_Perfil_DepArt As Decimal, ByVal Tipo_Documento As Decimal, ByVal Impresora As Decimal, ByVal Diseno As String, ByVal Impresora_Comprobante As Decimal, ByVal Diseno_Comprobante As String, ByVal Salon1 As Decimal, ByVal Salon2 As Decimal, ByVal Salon3 As Decimal, ByVal Salon4 As Decimal, ByVal Salon5 As Decimal, ByVal Peticion_Comensales As Boolean, ByVal Aplicar_Hora_Feliz As Boolean, ByVal Edicion_Aut_Menu As Boolean, ByVal Edicion_Aut_FastFood As Boolean, ByVal Peticion_Cambio As Boolean, ByVal Tipo_Visualizacion_Comanda As Decimal, ByVal Pago_Directo As Decimal, ByVal No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal Obligatorio_EntrarComensales As Boolean, ByVal Utilizar_FormasDePago_DelTpv As Boolean, ByVal Permitir_Cobrar As Boolean, ByVal Original_Terminal As Decimal, ByVal Original_CodGrupoTrabajo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Grupo_Activo As Boolean, ByVal Original_Num_Perfil_DepArt As Decimal, ByVal Original_Tipo_Documento As Decimal, ByVal Original_Impresora As Decimal, ByVal Original_Diseno As String, ByVal Original_Impresora_Comprobante As Decimal, ByVal Original_Diseno_Comprobante As String, ByVal Original_Salon1 As Decimal, ByVal Original_Salon2 As Decimal, ByVal Original_Salon3 As Decimal, ByVal Original_Salon4 As Decimal, ByVal Original_Salon5 As Decimal, ByVal Original_Peticion_Comensales As Boolean, ByVal Original_Aplicar_Hora_Feliz As Boolean, ByVal Original_Edicion_Aut_Menu As Boolean, ByVal Original_Edicion_Aut_FastFood As Boolean, ByVal Original_Peticion_Cambio As Boolean, ByVal Original_Tipo_Visualizacion_Comanda As Decimal, ByVal Original_Pago_Directo As Decimal, ByVal Original_No_Permitir_Cambio_Empleado_Por_Operacion As Boolean, ByVal Original_Obligatorio_EntrarComensales As Boolean, ByVal Original_Utilizar_FormasDePago_DelTpv As Boolean, ByVal Original_Permitir_Cobrar As Boolean) As Integer
            Return Me.Update(Original_Terminal, Original_CodGrupoTrabajo, Descripcion, Grupo_Activo, Num_Perfil_DepArt, Tipo_Documento, Impresora, Diseno, Impresora_Comprobante, Diseno_Comprobante, Salon1, Salon2, Salon3, Salon4, Salon5, Peticion_Comensales, Aplicar_Hora_Feliz, Edicion_Aut_Menu, Edicion_Aut_FastFood, Peticion_Cambio, Tipo_Visualizacion_Comanda, Pago_Directo, No_Permitir_Cambio_Empleado_Por_Operacion, Obligatorio_EntrarComensales, Utilizar_FormasDePago_DelTpv, Permitir_Cobrar, Original_Terminal, Original_CodGrupoTrabajo, Original_Descripcion, Original_Grupo_Activo, Original_Num_Perfil_DepArt, Original_Tipo_Documento, Original_Impresora, Original_Diseno, Original_Impresora_Comprobante, Original_Diseno_Comprobante, Original_Salon1, Original_Salon2, Original_Salon3, Original_Salon4, Original_Salon5, Original_Peticion_Comensales, Original_Aplicar_Hora_Feliz, Original_Edicion_Aut_Menu, Original_Edicion_Aut_FastFood, Original_Peticion_Cambio, Original_Tipo_Visualizacion_Comanda, Original_Pago_Directo, Original_No_Permitir_Cambio_Empleado_Por_Operacion, Original_Obligatorio_EntrarComensales, Original_Utilizar_FormasDePago_DelTpv, Original_Permitir_Cobrar)
        End Function
    End Class
    
End Namespace
