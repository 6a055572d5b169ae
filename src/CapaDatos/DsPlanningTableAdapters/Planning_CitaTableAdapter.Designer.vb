Option Strict Off
Option Explicit On

Namespace DsPlanningTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Planning_CitaTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Planning_Cita"
            tableMapping.ColumnMappings.Add("CodPlanning", "CodPlanning")
            tableMapping.ColumnMappings.Add("LinHorario", "LinHorario")
            tableMapping.ColumnMappings.Add("LinServicioEmpleado", "LinServicioEmpleado")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("CodEmpleado", "CodEmpleado")
            tableMapping.ColumnMappings.Add("CodCliente", "CodCliente")
            tableMapping.ColumnMappings.Add("NombreCliente", "NombreCliente")
            tableMapping.ColumnMappings.Add("LinHorarioFin", "LinHorarioFin")
            tableMapping.ColumnMappings.Add("Bloqueado", "Bloqueado")
            tableMapping.ColumnMappings.Add("LinServicioEmpleadoFin", "LinServicioEmpleadoFin")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Traspasada_A_Comanda", "Traspasada_A_Comanda")
            tableMapping.ColumnMappings.Add("Es_Bloqueo_Empleado", "Es_Bloqueo_Empleado")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Planning_Cita] WHERE (([CodPlanning] = @Original_CodPlanning) AND ("& _ 
                "[LinHorario] = @Original_LinHorario) AND ([LinServicioEmpleado] = @Original_LinS"& _ 
                "ervicioEmpleado) AND ([Fecha] = @Original_Fecha) AND ([CodEmpleado] = @Original_"& _ 
                "CodEmpleado) AND ([CodCliente] = @Original_CodCliente) AND ([NombreCliente] = @O"& _ 
                "riginal_NombreCliente) AND ([LinHorarioFin] = @Original_LinHorarioFin) AND ([Blo"& _ 
                "queado] = @Original_Bloqueado) AND ([LinServicioEmpleadoFin] = @Original_LinServ"& _ 
                "icioEmpleadoFin) AND ([Descripcion] = @Original_Descripcion) AND ([Traspasada_A_"& _ 
                "Comanda] = @Original_Traspasada_A_Comanda) AND ([Es_Bloqueo_Empleado] = @Original"& _ 
                "_Es_Bloqueo_Empleado))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodPlanning", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodPlanning", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinHorario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinServicioEmpleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodEmpleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodCliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinHorarioFin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorarioFin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinServicioEmpleadoFin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleadoFin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasada_A_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasada_A_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Es_Bloqueo_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Bloqueo_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Planning_Cita] ([CodPlanning], [LinHorario], [LinServicioEmpleado], "& _ 
                "[Fecha], [CodEmpleado], [CodCliente], [NombreCliente], [LinHorarioFin], [Bloquea"& _ 
                "do], [LinServicioEmpleadoFin], [Descripcion], [Traspasada_A_Comanda], [Es_Bloqueo"& _ 
                "_Empleado]) VALUES (@CodPlanning, @LinHorario, @LinServicioEmpleado, @Fecha, @Co"& _ 
                "dEmpleado, @CodCliente, @NombreCliente, @LinHorarioFin, @Bloqueado, @LinServicio"& _ 
                "EmpleadoFin, @Descripcion, @Traspasada_A_Comanda, @Es_Bloqueo_Empleado);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CodPlanning, LinHorario, LinServicioEmpleado, Fecha, "& _ 
                "CodEmpleado, CodCliente, NombreCliente, LinHorarioFin, Bloqueado, LinServicioEmp"& _ 
                "leadoFin, Descripcion, Traspasada_A_Comanda, Es_Bloqueo_Empleado FROM Planning_C"& _ 
                "ita WHERE (CodPlanning = @CodPlanning) AND (Fecha = @Fecha) AND (LinHorario = @Li"& _ 
                "nHorario) AND (LinServicioEmpleado = @LinServicioEmpleado)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodPlanning", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodPlanning", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinHorario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinServicioEmpleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodEmpleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodCliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinHorarioFin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorarioFin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinServicioEmpleadoFin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleadoFin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasada_A_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasada_A_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Es_Bloqueo_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Bloqueo_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Planning_Cita] SET [CodPlanning] = @CodPlanning, [LinHorario] = @LinHorar"& _ 
                "io, [LinServicioEmpleado] = @LinServicioEmpleado, [Fecha] = @Fecha, [CodEmpleado"& _ 
                "] = @CodEmpleado, [CodCliente] = @CodCliente, [NombreCliente] = @NombreCliente, "& _ 
                "[LinHorarioFin] = @LinHorarioFin, [Bloqueado] = @Bloqueado, [LinServicioEmpleadoF"& _ 
                "in] = @LinServicioEmpleadoFin, [Descripcion] = @Descripcion, [Traspasada_A_Comand"& _ 
                "a] = @Traspasada_A_Comanda, [Es_Bloqueo_Empleado] = @Es_Bloqueo_Empleado WHERE ("& _ 
                "([CodPlanning] = @Original_CodPlanning) AND ([LinHorario] = @Original_LinHorario)"& _ 
                " AND ([LinServicioEmpleado] = @Original_LinServicioEmpleado) AND ([Fecha] = @Orig"& _ 
                "inal_Fecha) AND ([CodEmpleado] = @Original_CodEmpleado) AND ([CodCliente] = @Orig"& _ 
                "inal_CodCliente) AND ([NombreCliente] = @Original_NombreCliente) AND ([LinHorario"& _ 
                "Fin] = @Original_LinHorarioFin) AND ([Bloqueado] = @Original_Bloqueado) AND ([Lin"& _ 
                "ServicioEmpleadoFin] = @Original_LinServicioEmpleadoFin) AND ([Descripcion] = @Or"& _ 
                "iginal_Descripcion) AND ([Traspasada_A_Comanda] = @Original_Traspasada_A_Comanda) "& _ 
                "AND ([Es_Bloqueo_Empleado] = @Original_Es_Bloqueo_Empleado));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CodPla"& _ 
                "nning, LinHorario, LinServicioEmpleado, Fecha, CodEmpleado, CodCliente, NombreCli"& _ 
                "ente, LinHorarioFin, Bloqueado, LinServicioEmpleadoFin, Descripcion, Traspasada_"& _ 
                "A_Comanda, Es_Bloqueo_Empleado FROM Planning_Cita WHERE (CodPlanning = @CodPlanni"& _ 
                "ng) AND (Fecha = @Fecha) AND (LinHorario = @LinHorario) AND (LinServicioEmpleado "& _ 
                "= @LinServicioEmpleado)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodPlanning", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodPlanning", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinHorario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinServicioEmpleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodEmpleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodCliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinHorarioFin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorarioFin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinServicioEmpleadoFin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleadoFin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasada_A_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasada_A_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Es_Bloqueo_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Bloqueo_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodPlanning", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodPlanning", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinHorario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinServicioEmpleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodEmpleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodCliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinHorarioFin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorarioFin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinServicioEmpleadoFin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleadoFin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasada_A_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasada_A_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Es_Bloqueo_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Bloqueo_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.CapaDatos.My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        CodPlanning, LinHorario, LinServicioEmpleado, Fecha, CodEmpleado,"& _ 
                " CodCliente, NombreCliente, LinHorarioFin, Bloqueado, LinServicioEmpleadoFin, De"& _ 
                "scripcion, Traspasada_A_Comanda, Es_Bloqueo_Empleado"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM           Planning_Cita"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPlanning.Planning_CitaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPlanning.Planning_CitaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPlanning.Planning_CitaDataTable = New DsPlanning.Planning_CitaDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPlanning.Planning_CitaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPlanning) As Integer
            Return Me.Adapter.Update(dataSet, "Planning_Cita")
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
        Public Overloads Overridable Function Delete(ByVal Original_CodPlanning As Decimal, ByVal Original_LinHorario As Decimal, ByVal Original_LinServicioEmpleado As Decimal, ByVal Original_Fecha As Date, ByVal Original_CodEmpleado As Decimal, ByVal Original_CodCliente As Decimal, ByVal Original_NombreCliente As String, ByVal Original_LinHorarioFin As Decimal, ByVal Original_Bloqueado As Boolean, ByVal Original_LinServicioEmpleadoFin As Decimal, ByVal Original_Descripcion As String, ByVal Original_Traspasada_A_Comanda As Boolean, ByVal Original_Es_Bloqueo_Empleado As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CodPlanning,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_LinHorario,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_LinServicioEmpleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CodEmpleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_CodCliente,Decimal)
            If (Original_NombreCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreCliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_NombreCliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_LinHorarioFin,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Bloqueado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_LinServicioEmpleadoFin,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Traspasada_A_Comanda,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Es_Bloqueo_Empleado,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal CodPlanning As Decimal, ByVal LinHorario As Decimal, ByVal LinServicioEmpleado As Decimal, ByVal Fecha As Date, ByVal CodEmpleado As Decimal, ByVal CodCliente As Decimal, ByVal NombreCliente As String, ByVal LinHorarioFin As Decimal, ByVal Bloqueado As Boolean, ByVal LinServicioEmpleadoFin As Decimal, ByVal Descripcion As String, ByVal Traspasada_A_Comanda As Boolean, ByVal Es_Bloqueo_Empleado As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodPlanning,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(LinHorario,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(LinServicioEmpleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(CodEmpleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(CodCliente,Decimal)
            If (NombreCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreCliente")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(NombreCliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(LinHorarioFin,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Bloqueado,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(LinServicioEmpleadoFin,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Traspasada_A_Comanda,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Es_Bloqueo_Empleado,Boolean)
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
        Public Overloads Overridable Function Update(ByVal CodPlanning As Decimal, ByVal LinHorario As Decimal, ByVal LinServicioEmpleado As Decimal, ByVal Fecha As Date, ByVal CodEmpleado As Decimal, ByVal CodCliente As Decimal, ByVal NombreCliente As String, ByVal LinHorarioFin As Decimal, ByVal Bloqueado As Boolean, ByVal LinServicioEmpleadoFin As Decimal, ByVal Descripcion As String, ByVal Traspasada_A_Comanda As Boolean, ByVal Es_Bloqueo_Empleado As Boolean, ByVal Original_CodPlanning As Decimal, ByVal Original_LinHorario As Decimal, ByVal Original_LinServicioEmpleado As Decimal, ByVal Original_Fecha As Date, ByVal Original_CodEmpleado As Decimal, ByVal Original_CodCliente As Decimal, ByVal Original_NombreCliente As String, ByVal Original_LinHorarioFin As Decimal, ByVal Original_Bloqueado As Boolean, ByVal Original_LinServicioEmpleadoFin As Decimal, ByVal Original_Descripcion As String, ByVal Original_Traspasada_A_Comanda As Boolean, ByVal Original_Es_Bloqueo_Empleado As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CodPlanning,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LinHorario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LinServicioEmpleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CodEmpleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CodCliente,Decimal)
            If (NombreCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreCliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(NombreCliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LinHorarioFin,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Bloqueado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(LinServicioEmpleadoFin,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Traspasada_A_Comanda,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Es_Bloqueo_Empleado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_CodPlanning,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_LinHorario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_LinServicioEmpleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_CodEmpleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_CodCliente,Decimal)
            If (Original_NombreCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreCliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_NombreCliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_LinHorarioFin,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Bloqueado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_LinServicioEmpleadoFin,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Traspasada_A_Comanda,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Es_Bloqueo_Empleado,Boolean)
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
        Public Overloads Overridable Function Update(ByVal CodEmpleado As Decimal, ByVal CodCliente As Decimal, ByVal NombreCliente As String, ByVal LinHorarioFin As Decimal, ByVal Bloqueado As Boolean, ByVal LinServicioEmpleadoFin As Decimal, ByVal Descripcion As String, ByVal Traspasada_A_Comanda As Boolean, ByVal Es_Bloqueo_Empleado As Boolean, ByVal Original_CodPlanning As Decimal, ByVal Original_LinHorario As Decimal, ByVal Original_LinServicioEmpleado As Decimal, ByVal Original_Fecha As Date, ByVal Original_CodEmpleado As Decimal, ByVal Original_CodCliente As Decimal, ByVal Original_NombreCliente As String, ByVal Original_LinHorarioFin As Decimal, ByVal Original_Bloqueado As Boolean, ByVal Original_LinServicioEmpleadoFin As Decimal, ByVal Original_Descripcion As String, ByVal Original_Traspasada_A_Comanda As Boolean, ByVal Original_Es_Bloqueo_Empleado As Boolean) As Integer
            Return Me.Update(Original_CodPlanning, Original_LinHorario, Original_LinServicioEmpleado, Original_Fecha, CodEmpleado, CodCliente, NombreCliente, LinHorarioFin, Bloqueado, LinServicioEmpleadoFin, Descripcion, Traspasada_A_Comanda, Es_Bloqueo_Empleado, Original_CodPlanning, Original_LinHorario, Original_LinServicioEmpleado, Original_Fecha, Original_CodEmpleado, Original_CodCliente, Original_NombreCliente, Original_LinHorarioFin, Original_Bloqueado, Original_LinServicioEmpleadoFin, Original_Descripcion, Original_Traspasada_A_Comanda, Original_Es_Bloqueo_Empleado)
        End Function
    End Class
    
End Namespace
