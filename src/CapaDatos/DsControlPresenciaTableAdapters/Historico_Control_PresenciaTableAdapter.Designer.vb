Option Strict Off
Option Explicit On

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
    Public Class Historico_Control_PresenciaTableAdapter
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
            tableMapping.DataSetTable = "Historico_Control_Presencia"
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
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
            tableMapping.ColumnMappings.Add("Fecha_Anulacion", "Fecha_Anulacion")
            tableMapping.ColumnMappings.Add("Empleado_Anulacion", "Empleado_Anulacion")
            tableMapping.ColumnMappings.Add("NombreEmpleado_Anulacion", "NombreEmpleado_Anulacion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Historico_Control_Presencia] WHERE (([Empleado] = @Original_Emplead"& _ 
                "o) AND ([Linea] = @Original_Linea) AND ([Nombre_Empleado] = @Original_Nombre_Em"& _ 
                "pleado) AND ([FechaHora_Entrada] = @Original_FechaHora_Entrada) AND ([Tipo_Entra"& _ 
                "da] = @Original_Tipo_Entrada) AND ([Comentario_Entrada] = @Original_Comentario_E"& _ 
                "ntrada) AND ([FechaHora_Salida] = @Original_FechaHora_Salida) AND ([Tipo_Salida]"& _ 
                " = @Original_Tipo_Salida) AND ([Comentario_Salida] = @Original_Comentario_Salida"& _ 
                ") AND ([Tipo_Empleado] = @Original_Tipo_Empleado) AND ([Modificado] = @Original_"& _ 
                "Modificado) AND ([Fecha_Anulacion] = @Original_Fecha_Anulacion) AND ([Empleado_A"& _ 
                "nulacion] = @Original_Empleado_Anulacion) AND ([NombreEmpleado_Anulacion] = @Ori"& _ 
                "ginal_NombreEmpleado_Anulacion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Anulacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreEmpleado_Anulacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpleado_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Historico_Control_Presencia] ([Empleado], [Linea], [Nombre_Empleado]"& _ 
                ", [FechaHora_Entrada], [Tipo_Entrada], [Comentario_Entrada], [FechaHora_Salida], "& _ 
                "[Tipo_Salida], [Comentario_Salida], [Tipo_Empleado], [Modificado], [Fecha_Anulac"& _ 
                "ion], [Empleado_Anulacion], [NombreEmpleado_Anulacion]) VALUES (@Empleado, @Line"& _ 
                "a, @Nombre_Empleado, @FechaHora_Entrada, @Tipo_Entrada, @Comentario_Entrada, @Fe"& _ 
                "chaHora_Salida, @Tipo_Salida, @Comentario_Salida, @Tipo_Empleado, @Modificado, @"& _ 
                "Fecha_Anulacion, @Empleado_Anulacion, @NombreEmpleado_Anulacion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Empleado, Linea, Nom"& _ 
                "bre_Empleado, FechaHora_Entrada, Tipo_Entrada, Comentario_Entrada, FechaHora_Sali"& _ 
                "da, Tipo_Salida, Comentario_Salida, Tipo_Empleado, Modificado, Fecha_Anulacion, "& _ 
                "Empleado_Anulacion, NombreEmpleado_Anulacion FROM Historico_Control_Presencia WH"& _ 
                "ERE (Empleado = @Empleado) AND (Linea = @Linea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Anulacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreEmpleado_Anulacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpleado_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Historico_Control_Presencia] SET [Empleado] = @Empleado, [Linea] = @Linea"& _ 
                ", [Nombre_Empleado] = @Nombre_Empleado, [FechaHora_Entrada] = @FechaHora_Entrada"& _ 
                ", [Tipo_Entrada] = @Tipo_Entrada, [Comentario_Entrada] = @Comentario_Entrada, [F"& _ 
                "echaHora_Salida] = @FechaHora_Salida, [Tipo_Salida] = @Tipo_Salida, [Comentario_"& _ 
                "Salida] = @Comentario_Salida, [Tipo_Empleado] = @Tipo_Empleado, [Modificado] = @"& _ 
                "Modificado, [Fecha_Anulacion] = @Fecha_Anulacion, [Empleado_Anulacion] = @Emplea"& _ 
                "do_Anulacion, [NombreEmpleado_Anulacion] = @NombreEmpleado_Anulacion WHERE (([Em"& _ 
                "pleado] = @Original_Empleado) AND ([Linea] = @Original_Linea) AND ([Nombre_Emple"& _ 
                "ado] = @Original_Nombre_Empleado) AND ([FechaHora_Entrada] = @Original_FechaHora"& _ 
                "_Entrada) AND ([Tipo_Entrada] = @Original_Tipo_Entrada) AND ([Comentario_Entrada"& _ 
                "] = @Original_Comentario_Entrada) AND ([FechaHora_Salida] = @Original_FechaHora_"& _ 
                "Salida) AND ([Tipo_Salida] = @Original_Tipo_Salida) AND ([Comentario_Salida] = @"& _ 
                "Original_Comentario_Salida) AND ([Tipo_Empleado] = @Original_Tipo_Empleado) AND "& _ 
                "([Modificado] = @Original_Modificado) AND ([Fecha_Anulacion] = @Original_Fecha_An"& _ 
                "ulacion) AND ([Empleado_Anulacion] = @Original_Empleado_Anulacion) AND ([Nombre"& _ 
                "Empleado_Anulacion] = @Original_NombreEmpleado_Anulacion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Empleado, Linea, N"& _ 
                "ombre_Empleado, FechaHora_Entrada, Tipo_Entrada, Comentario_Entrada, FechaHora_S"& _ 
                "alida, Tipo_Salida, Comentario_Salida, Tipo_Empleado, Modificado, Fecha_Anulacio"& _ 
                "n, Empleado_Anulacion, NombreEmpleado_Anulacion FROM Historico_Control_Presencia"& _ 
                " WHERE (Empleado = @Empleado) AND (Linea = @Linea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Anulacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreEmpleado_Anulacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpleado_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Anulacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreEmpleado_Anulacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpleado_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Empleado, Linea, Nombre_Empleado, FechaHora_Entrada, Tipo_Entrada"& _ 
                ", Comentario_Entrada, FechaHora_Salida, Tipo_Salida, Comentario_Salida, Tipo_Emp"& _ 
                "leado, Modificado, Fecha_Anulacion, Empleado_Anulacion, NombreEmpleado_Anulacion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FRO"& _ 
                "M           Historico_Control_Presencia"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsControlPresencia.Historico_Control_PresenciaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsControlPresencia.Historico_Control_PresenciaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsControlPresencia.Historico_Control_PresenciaDataTable = New DsControlPresencia.Historico_Control_PresenciaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsControlPresencia.Historico_Control_PresenciaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsControlPresencia) As Integer
            Return Me.Adapter.Update(dataSet, "Historico_Control_Presencia")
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
                    ByVal Original_Empleado As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Nombre_Empleado As String,  _
                    ByVal Original_FechaHora_Entrada As Date,  _
                    ByVal Original_Tipo_Entrada As String,  _
                    ByVal Original_Comentario_Entrada As String,  _
                    ByVal Original_FechaHora_Salida As Date,  _
                    ByVal Original_Tipo_Salida As String,  _
                    ByVal Original_Comentario_Salida As String,  _
                    ByVal Original_Tipo_Empleado As Decimal,  _
                    ByVal Original_Modificado As Boolean,  _
                    ByVal Original_Fecha_Anulacion As Date,  _
                    ByVal Original_Empleado_Anulacion As Decimal,  _
                    ByVal Original_NombreEmpleado_Anulacion As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            If (Original_Nombre_Empleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Empleado")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Nombre_Empleado,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_FechaHora_Entrada,Date)
            If (Original_Tipo_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo_Entrada")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Tipo_Entrada,String)
            End If
            If (Original_Comentario_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Entrada")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Comentario_Entrada,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_FechaHora_Salida,Date)
            If (Original_Tipo_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo_Salida")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Tipo_Salida,String)
            End If
            If (Original_Comentario_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Salida")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Comentario_Salida,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Tipo_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Modificado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Fecha_Anulacion,Date)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Empleado_Anulacion,Decimal)
            If (Original_NombreEmpleado_Anulacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreEmpleado_Anulacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_NombreEmpleado_Anulacion,String)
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
                    ByVal Empleado As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Nombre_Empleado As String,  _
                    ByVal FechaHora_Entrada As Date,  _
                    ByVal Tipo_Entrada As String,  _
                    ByVal Comentario_Entrada As String,  _
                    ByVal FechaHora_Salida As Date,  _
                    ByVal Tipo_Salida As String,  _
                    ByVal Comentario_Salida As String,  _
                    ByVal Tipo_Empleado As Decimal,  _
                    ByVal Modificado As Boolean,  _
                    ByVal Fecha_Anulacion As Date,  _
                    ByVal Empleado_Anulacion As Decimal,  _
                    ByVal NombreEmpleado_Anulacion As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            If (Nombre_Empleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Empleado")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Nombre_Empleado,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(FechaHora_Entrada,Date)
            If (Tipo_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Entrada")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Tipo_Entrada,String)
            End If
            If (Comentario_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Entrada")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Comentario_Entrada,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(FechaHora_Salida,Date)
            If (Tipo_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Salida")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Tipo_Salida,String)
            End If
            If (Comentario_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Salida")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Comentario_Salida,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Tipo_Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Modificado,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Fecha_Anulacion,Date)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Empleado_Anulacion,Decimal)
            If (NombreEmpleado_Anulacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreEmpleado_Anulacion")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(NombreEmpleado_Anulacion,String)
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
                    ByVal Empleado As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Nombre_Empleado As String,  _
                    ByVal FechaHora_Entrada As Date,  _
                    ByVal Tipo_Entrada As String,  _
                    ByVal Comentario_Entrada As String,  _
                    ByVal FechaHora_Salida As Date,  _
                    ByVal Tipo_Salida As String,  _
                    ByVal Comentario_Salida As String,  _
                    ByVal Tipo_Empleado As Decimal,  _
                    ByVal Modificado As Boolean,  _
                    ByVal Fecha_Anulacion As Date,  _
                    ByVal Empleado_Anulacion As Decimal,  _
                    ByVal NombreEmpleado_Anulacion As String,  _
                    ByVal Original_Empleado As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Nombre_Empleado As String,  _
                    ByVal Original_FechaHora_Entrada As Date,  _
                    ByVal Original_Tipo_Entrada As String,  _
                    ByVal Original_Comentario_Entrada As String,  _
                    ByVal Original_FechaHora_Salida As Date,  _
                    ByVal Original_Tipo_Salida As String,  _
                    ByVal Original_Comentario_Salida As String,  _
                    ByVal Original_Tipo_Empleado As Decimal,  _
                    ByVal Original_Modificado As Boolean,  _
                    ByVal Original_Fecha_Anulacion As Date,  _
                    ByVal Original_Empleado_Anulacion As Decimal,  _
                    ByVal Original_NombreEmpleado_Anulacion As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            If (Nombre_Empleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Empleado")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Nombre_Empleado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(FechaHora_Entrada,Date)
            If (Tipo_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Entrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Tipo_Entrada,String)
            End If
            If (Comentario_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Entrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Comentario_Entrada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(FechaHora_Salida,Date)
            If (Tipo_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo_Salida")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Tipo_Salida,String)
            End If
            If (Comentario_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Salida")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Comentario_Salida,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Tipo_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Modificado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Fecha_Anulacion,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Empleado_Anulacion,Decimal)
            If (NombreEmpleado_Anulacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreEmpleado_Anulacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(NombreEmpleado_Anulacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Linea,Decimal)
            If (Original_Nombre_Empleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Empleado")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Nombre_Empleado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_FechaHora_Entrada,Date)
            If (Original_Tipo_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo_Entrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Tipo_Entrada,String)
            End If
            If (Original_Comentario_Entrada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Entrada")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Comentario_Entrada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_FechaHora_Salida,Date)
            If (Original_Tipo_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo_Salida")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Tipo_Salida,String)
            End If
            If (Original_Comentario_Salida Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Salida")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Comentario_Salida,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Tipo_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Modificado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Fecha_Anulacion,Date)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Empleado_Anulacion,Decimal)
            If (Original_NombreEmpleado_Anulacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreEmpleado_Anulacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_NombreEmpleado_Anulacion,String)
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
                    ByVal Nombre_Empleado As String,  _
                    ByVal FechaHora_Entrada As Date,  _
                    ByVal Tipo_Entrada As String,  _
                    ByVal Comentario_Entrada As String,  _
                    ByVal FechaHora_Salida As Date,  _
                    ByVal Tipo_Salida As String,  _
                    ByVal Comentario_Salida As String,  _
                    ByVal Tipo_Empleado As Decimal,  _
                    ByVal Modificado As Boolean,  _
                    ByVal Fecha_Anulacion As Date,  _
                    ByVal Empleado_Anulacion As Decimal,  _
                    ByVal NombreEmpleado_Anulacion As String,  _
                    ByVal Original_Empleado As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Nombre_Empleado As String,  _
                    ByVal Original_FechaHora_Entrada As Date,  _
                    ByVal Original_Tipo_Entrada As String,  _
                    ByVal Original_Comentario_Entrada As String,  _
                    ByVal Original_FechaHora_Salida As Date,  _
                    ByVal Original_Tipo_Salida As String,  _
                    ByVal Original_Comentario_Salida As String,  _
                    ByVal Original_Tipo_Empleado As Decimal,  _
                    ByVal Original_Modificado As Boolean,  _
                    ByVal Original_Fecha_Anulacion As Date,  _
                    ByVal Original_Empleado_Anulacion As Decimal,  _
                    ByVal Original_NombreEmpleado_Anulacion As String) As Integer
            Return Me.Update(Original_Empleado, Original_Linea, Nombre_Empleado, FechaHora_Entrada, Tipo_Entrada, Comentario_Entrada, FechaHora_Salida, Tipo_Salida, Comentario_Salida, Tipo_Empleado, Modificado, Fecha_Anulacion, Empleado_Anulacion, NombreEmpleado_Anulacion, Original_Empleado, Original_Linea, Original_Nombre_Empleado, Original_FechaHora_Entrada, Original_Tipo_Entrada, Original_Comentario_Entrada, Original_FechaHora_Salida, Original_Tipo_Salida, Original_Comentario_Salida, Original_Tipo_Empleado, Original_Modificado, Original_Fecha_Anulacion, Original_Empleado_Anulacion, Original_NombreEmpleado_Anulacion)
        End Function
    End Class
    
End Namespace
