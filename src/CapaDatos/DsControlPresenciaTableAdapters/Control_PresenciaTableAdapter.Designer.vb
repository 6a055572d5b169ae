Namespace DsControlPresenciaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Control_PresenciaTableAdapter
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
            tableMapping.DataSetTable = "Control_Presencia"
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Nombre_Empleado", "Nombre_Empleado")
            tableMapping.ColumnMappings.Add("FechaHora_Entrada", "FechaHora_Entrada")
            tableMapping.ColumnMappings.Add("Tipo_Entrada", "Tipo_Entrada")
            tableMapping.ColumnMappings.Add("Comentario_Entrada", "Comentario_Entrada")
            tableMapping.ColumnMappings.Add("FechaHora_Salida", "FechaHora_Salida")
            tableMapping.ColumnMappings.Add("Tipo_Salida", "Tipo_Salida")
            tableMapping.ColumnMappings.Add("Comentario_Salida", "Comentario_Salida")
            tableMapping.ColumnMappings.Add("Tipo_Empleado", "Tipo_Empleado")
            tableMapping.ColumnMappings.Add("Modificado", "Modificado")
            tableMapping.ColumnMappings.Add("Enviado_Conectividad", "Enviado_Conectividad")
            tableMapping.ColumnMappings.Add("CodEmpleado_Modificacion", "CodEmpleado_Modificacion")
            tableMapping.ColumnMappings.Add("NomEmpleado_Modificacion", "NomEmpleado_Modificacion")
            tableMapping.ColumnMappings.Add("TipoJornada", "TipoJornada")
            tableMapping.ColumnMappings.Add("HorasProgramadas", "HorasProgramadas")
            tableMapping.ColumnMappings.Add("HorasPactadas", "HorasPactadas")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Control_Presencia] WHERE (([Empleado] = @Original_Empleado) AND (["& _ 
                "Terminal] = @Original_Terminal) AND ([Linea] = @Original_Linea) AND ([Nombre_Emp"& _ 
                "leado] = @Original_Nombre_Empleado) AND ([FechaHora_Entrada] = @Original_FechaHo"& _ 
                "ra_Entrada) AND ([Tipo_Entrada] = @Original_Tipo_Entrada) AND ([Comentario_Entra"& _ 
                "da] = @Original_Comentario_Entrada) AND ([FechaHora_Salida] = @Original_FechaHor"& _ 
                "a_Salida) AND ([Tipo_Salida] = @Original_Tipo_Salida) AND ([Comentario_Salida] ="& _ 
                " @Original_Comentario_Salida) AND ([Tipo_Empleado] = @Original_Tipo_Empleado) AN"& _ 
                "D ([Modificado] = @Original_Modificado) AND ([Enviado_Conectividad] = @Original_"& _ 
                "Enviado_Conectividad) AND ([CodEmpleado_Modificacion] = @Original_CodEmpleado_Mo"& _ 
                "dificacion) AND ([NomEmpleado_Modificacion] = @Original_NomEmpleado_Modificacion"& _ 
                ") AND ([TipoJornada] = @Original_TipoJornada) AND ([HorasProgramadas] = @Origina"& _ 
                "l_HorasProgramadas) AND ([HorasPactadas] = @Original_HorasPactadas))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Empleado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaHora_Entrada", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaHora_Salida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Salida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Salida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Modificado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviado_Conectividad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado_Conectividad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodEmpleado_Modificacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado_Modificacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NomEmpleado_Modificacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomEmpleado_Modificacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoJornada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoJornada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasProgramadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "HorasProgramadas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "HorasPactadas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Control_Presencia] ([Empleado], [Terminal], [Linea], [Nombre_Emplead"& _ 
                "o], [FechaHora_Entrada], [Tipo_Entrada], [Comentario_Entrada], [FechaHora_Salida"& _ 
                "], [Tipo_Salida], [Comentario_Salida], [Tipo_Empleado], [Modificado], [Enviado_C"& _ 
                "onectividad], [CodEmpleado_Modificacion], [NomEmpleado_Modificacion], [TipoJorna"& _ 
                "da], [HorasProgramadas], [HorasPactadas]) VALUES (@Empleado, @Terminal, @Linea, "& _ 
                "@Nombre_Empleado, @FechaHora_Entrada, @Tipo_Entrada, @Comentario_Entrada, @Fecha"& _ 
                "Hora_Salida, @Tipo_Salida, @Comentario_Salida, @Tipo_Empleado, @Modificado, @Env"& _ 
                "iado_Conectividad, @CodEmpleado_Modificacion, @NomEmpleado_Modificacion, @TipoJo"& _ 
                "rnada, @HorasProgramadas, @HorasPactadas);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Empleado, Termi"& _ 
                "nal, Linea, Nombre_Empleado, FechaHora_Entrada, Tipo_Entrada, Comentario_Entrada"& _ 
                ", FechaHora_Salida, Tipo_Salida, Comentario_Salida, Tipo_Empleado, Modificado, E"& _ 
                "nviado_Conectividad, CodEmpleado_Modificacion, NomEmpleado_Modificacion, TipoJorn"& _ 
                "ada, HorasProgramadas, HorasPactadas FROM Control_Presencia WHERE (Empleado = @Em"& _ 
                "pleado) AND (Linea = @Linea) AND (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Empleado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaHora_Entrada", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaHora_Salida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Salida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Salida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Modificado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviado_Conectividad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado_Conectividad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodEmpleado_Modificacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado_Modificacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomEmpleado_Modificacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomEmpleado_Modificacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoJornada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoJornada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasProgramadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "HorasProgramadas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "HorasPactadas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Control_Presencia] SET [Empleado] = @Empleado, [Terminal] = @Terminal, ["& _ 
                "Linea] = @Linea, [Nombre_Empleado] = @Nombre_Empleado, [FechaHora_Entrada] = @Fe"& _ 
                "chaHora_Entrada, [Tipo_Entrada] = @Tipo_Entrada, [Comentario_Entrada] = @Comenta"& _ 
                "rio_Entrada, [FechaHora_Salida] = @FechaHora_Salida, [Tipo_Salida] = @Tipo_Salid"& _ 
                "a, [Comentario_Salida] = @Comentario_Salida, [Tipo_Empleado] = @Tipo_Empleado, ["& _ 
                "Modificado] = @Modificado, [Enviado_Conectividad] = @Enviado_Conectividad, [CodEm"& _ 
                "pleado_Modificacion] = @CodEmpleado_Modificacion, [NomEmpleado_Modificacion] = @N"& _ 
                "omEmpleado_Modificacion, [TipoJornada] = @TipoJornada, [HorasProgramadas] = @Hora"& _ 
                "sProgramadas, [HorasPactadas] = @HorasPactadas WHERE (([Empleado] = @Original_Em"& _ 
                "pleado) AND ([Terminal] = @Original_Terminal) AND ([Linea] = @Original_Linea) AN"& _ 
                "D ([Nombre_Empleado] = @Original_Nombre_Empleado) AND ([FechaHora_Entrada] = @Or"& _ 
                "iginal_FechaHora_Entrada) AND ([Tipo_Entrada] = @Original_Tipo_Entrada) AND ([Co"& _ 
                "mentario_Entrada] = @Original_Comentario_Entrada) AND ([FechaHora_Salida] = @Ori"& _ 
                "ginal_FechaHora_Salida) AND ([Tipo_Salida] = @Original_Tipo_Salida) AND ([Comenta"& _ 
                "rio_Salida] = @Original_Comentario_Salida) AND ([Tipo_Empleado] = @Original_Tipo"& _ 
                "_Empleado) AND ([Modificado] = @Original_Modificado) AND ([Enviado_Conectividad]"& _ 
                " = @Original_Enviado_Conectividad) AND ([CodEmpleado_Modificacion] = @Original_C"& _ 
                "odEmpleado_Modificacion) AND ([NomEmpleado_Modificacion] = @Original_NomEmpleado"& _ 
                "_Modificacion) AND ([TipoJornada] = @Original_TipoJornada) AND ([HorasProgramada"& _ 
                "s] = @Original_HorasProgramadas) AND ([HorasPactadas] = @Original_HorasPactadas)"& _ 
                ");"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Empleado, Terminal, Linea, Nombre_Empleado, FechaHora_Entr"& _ 
                "ada, Tipo_Entrada, Comentario_Entrada, FechaHora_Salida, Tipo_Salida, Comentario"& _ 
                "_Salida, Tipo_Empleado, Modificado, Enviado_Conectividad, CodEmpleado_Modificacio"& _ 
                "n, NomEmpleado_Modificacion, TipoJornada, HorasProgramadas, HorasPactadas FROM Co"& _ 
                "ntrol_Presencia WHERE (Empleado = @Empleado) AND (Linea = @Linea) AND (Terminal "& _ 
                "= @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Empleado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaHora_Entrada", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaHora_Salida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Salida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Salida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Modificado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviado_Conectividad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado_Conectividad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodEmpleado_Modificacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado_Modificacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NomEmpleado_Modificacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomEmpleado_Modificacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoJornada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoJornada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasProgramadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "HorasProgramadas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HorasPactadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "HorasPactadas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Empleado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaHora_Entrada", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Entrada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaHora_Salida", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaHora_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Salida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Salida", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Modificado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviado_Conectividad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado_Conectividad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodEmpleado_Modificacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado_Modificacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NomEmpleado_Modificacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NomEmpleado_Modificacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoJornada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoJornada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasProgramadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "HorasProgramadas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HorasPactadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "HorasPactadas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Empleado, Terminal, Linea, Nombre_Empleado, FechaHora_Entrada, Tipo"& _ 
                "_Entrada, Comentario_Entrada, FechaHora_Salida, Tipo_Salida, Comentario_Salida, "& _ 
                "Tipo_Empleado, Modificado, Enviado_Conectividad, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Cod"& _ 
                "Empleado_Modificacion, NomEmpleado_Modificacion, TipoJornada, HorasProgramadas, Ho"& _ 
                "rasPactadas"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Control_Presencia"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsControlPresencia.Control_PresenciaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsControlPresencia.Control_PresenciaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsControlPresencia.Control_PresenciaDataTable = New DsControlPresencia.Control_PresenciaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsControlPresencia.Control_PresenciaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsControlPresencia) As Integer
            Return Me.Adapter.Update(dataSet, "Control_Presencia")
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
        Public Overloads Overridable Function Delete(ByVal Original_Empleado As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Nombre_Empleado As String, ByVal Original_FechaHora_Entrada As Date, ByVal Original_Tipo_Entrada As String, ByVal Original_Comentario_Entrada As String, ByVal Original_FechaHora_Salida As Date, ByVal Original_Tipo_Salida As String, ByVal Original_Comentario_Salida As String, ByVal Original_Tipo_Empleado As Decimal, ByVal Original_Modificado As Boolean, ByVal Original_Enviado_Conectividad As Boolean, ByVal Original_CodEmpleado_Modificacion As Decimal, ByVal Original_NomEmpleado_Modificacion As String, ByVal Original_TipoJornada As Decimal, ByVal Original_HorasProgramadas As Decimal, ByVal Original_HorasPactadas As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            If (Original_Nombre_Empleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Empleado")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Nombre_Empleado,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_FechaHora_Entrada,Date)
            If (Original_Tipo_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo_Entrada")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Tipo_Entrada,String)
            End If
            If (Original_Comentario_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Entrada")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Comentario_Entrada,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_FechaHora_Salida,Date)
            If (Original_Tipo_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo_Salida")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Tipo_Salida,String)
            End If
            If (Original_Comentario_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Salida")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Comentario_Salida,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Tipo_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Modificado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Enviado_Conectividad,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_CodEmpleado_Modificacion,Decimal)
            If (Original_NomEmpleado_Modificacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NomEmpleado_Modificacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_NomEmpleado_Modificacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_TipoJornada,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_HorasProgramadas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_HorasPactadas,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Empleado As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Nombre_Empleado As String, ByVal FechaHora_Entrada As Date, ByVal Tipo_Entrada As String, ByVal Comentario_Entrada As String, ByVal FechaHora_Salida As Date, ByVal Tipo_Salida As String, ByVal Comentario_Salida As String, ByVal Tipo_Empleado As Decimal, ByVal Modificado As Boolean, ByVal Enviado_Conectividad As Boolean, ByVal CodEmpleado_Modificacion As Decimal, ByVal NomEmpleado_Modificacion As String, ByVal TipoJornada As Decimal, ByVal HorasProgramadas As Decimal, ByVal HorasPactadas As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            If (Nombre_Empleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Empleado")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Nombre_Empleado,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(FechaHora_Entrada,Date)
            If (Tipo_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Entrada")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Tipo_Entrada,String)
            End If
            If (Comentario_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Entrada")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Comentario_Entrada,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(FechaHora_Salida,Date)
            If (Tipo_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Salida")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Tipo_Salida,String)
            End If
            If (Comentario_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Salida")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Comentario_Salida,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Tipo_Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Modificado,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Enviado_Conectividad,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(CodEmpleado_Modificacion,Decimal)
            If (NomEmpleado_Modificacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NomEmpleado_Modificacion")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(NomEmpleado_Modificacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(TipoJornada,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(HorasProgramadas,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(HorasPactadas,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Empleado As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Nombre_Empleado As String, ByVal FechaHora_Entrada As Date, ByVal Tipo_Entrada As String, ByVal Comentario_Entrada As String, ByVal FechaHora_Salida As Date, ByVal Tipo_Salida As String, ByVal Comentario_Salida As String, ByVal Tipo_Empleado As Decimal, ByVal Modificado As Boolean, ByVal Enviado_Conectividad As Boolean, ByVal CodEmpleado_Modificacion As Decimal, ByVal NomEmpleado_Modificacion As String, ByVal TipoJornada As Decimal, ByVal HorasProgramadas As Decimal, ByVal HorasPactadas As Decimal, ByVal Original_Empleado As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Nombre_Empleado As String, ByVal Original_FechaHora_Entrada As Date, ByVal Original_Tipo_Entrada As String, ByVal Original_Comentario_Entrada As String, ByVal Original_FechaHora_Salida As Date, ByVal Original_Tipo_Salida As String, ByVal Original_Comentario_Salida As String, ByVal Original_Tipo_Empleado As Decimal, ByVal Original_Modificado As Boolean, ByVal Original_Enviado_Conectividad As Boolean, ByVal Original_CodEmpleado_Modificacion As Decimal, ByVal Original_NomEmpleado_Modificacion As String, ByVal Original_TipoJornada As Decimal, ByVal Original_HorasProgramadas As Decimal, ByVal Original_HorasPactadas As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            If (Nombre_Empleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Empleado")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Nombre_Empleado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FechaHora_Entrada,Date)
            If (Tipo_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Entrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Tipo_Entrada,String)
            End If
            If (Comentario_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Entrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Comentario_Entrada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(FechaHora_Salida,Date)
            If (Tipo_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Salida")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Tipo_Salida,String)
            End If
            If (Comentario_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Salida")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Comentario_Salida,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Tipo_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Modificado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Enviado_Conectividad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(CodEmpleado_Modificacion,Decimal)
            If (NomEmpleado_Modificacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NomEmpleado_Modificacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(NomEmpleado_Modificacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(TipoJornada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(HorasProgramadas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(HorasPactadas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Linea,Decimal)
            If (Original_Nombre_Empleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Empleado")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Nombre_Empleado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_FechaHora_Entrada,Date)
            If (Original_Tipo_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo_Entrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Tipo_Entrada,String)
            End If
            If (Original_Comentario_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Entrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Comentario_Entrada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_FechaHora_Salida,Date)
            If (Original_Tipo_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo_Salida")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Tipo_Salida,String)
            End If
            If (Original_Comentario_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Salida")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Comentario_Salida,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Tipo_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Modificado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Enviado_Conectividad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_CodEmpleado_Modificacion,Decimal)
            If (Original_NomEmpleado_Modificacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NomEmpleado_Modificacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_NomEmpleado_Modificacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_TipoJornada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_HorasProgramadas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_HorasPactadas,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Nombre_Empleado As String, ByVal FechaHora_Entrada As Date, ByVal Tipo_Entrada As String, ByVal Comentario_Entrada As String, ByVal FechaHora_Salida As Date, ByVal Tipo_Salida As String, ByVal Comentario_Salida As String, ByVal Tipo_Empleado As Decimal, ByVal Modificado As Boolean, ByVal Enviado_Conectividad As Boolean, ByVal CodEmpleado_Modificacion As Decimal, ByVal NomEmpleado_Modificacion As String, ByVal TipoJornada As Decimal, ByVal HorasProgramadas As Decimal, ByVal HorasPactadas As Decimal, ByVal Original_Empleado As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Nombre_Empleado As String, ByVal Original_FechaHora_Entrada As Date, ByVal Original_Tipo_Entrada As String, ByVal Original_Comentario_Entrada As String, ByVal Original_FechaHora_Salida As Date, ByVal Original_Tipo_Salida As String, ByVal Original_Comentario_Salida As String, ByVal Original_Tipo_Empleado As Decimal, ByVal Original_Modificado As Boolean, ByVal Original_Enviado_Conectividad As Boolean, ByVal Original_CodEmpleado_Modificacion As Decimal, ByVal Original_NomEmpleado_Modificacion As String, ByVal Original_TipoJornada As Decimal, ByVal Original_HorasProgramadas As Decimal, ByVal Original_HorasPactadas As Decimal) As Integer
            Return Me.Update(Original_Empleado, Original_Terminal, Original_Linea, Nombre_Empleado, FechaHora_Entrada, Tipo_Entrada, Comentario_Entrada, FechaHora_Salida, Tipo_Salida, Comentario_Salida, Tipo_Empleado, Modificado, Enviado_Conectividad, CodEmpleado_Modificacion, NomEmpleado_Modificacion, TipoJornada, HorasProgramadas, HorasPactadas, Original_Empleado, Original_Terminal, Original_Linea, Original_Nombre_Empleado, Original_FechaHora_Entrada, Original_Tipo_Entrada, Original_Comentario_Entrada, Original_FechaHora_Salida, Original_Tipo_Salida, Original_Comentario_Salida, Original_Tipo_Empleado, Original_Modificado, Original_Enviado_Conectividad, Original_CodEmpleado_Modificacion, Original_NomEmpleado_Modificacion, Original_TipoJornada, Original_HorasProgramadas, Original_HorasPactadas)
        End Function
    End Class
    
End Namespace
