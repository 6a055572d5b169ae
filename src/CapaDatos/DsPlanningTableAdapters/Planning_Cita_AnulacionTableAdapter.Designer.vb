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
    Public Class Planning_Cita_AnulacionTableAdapter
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
            tableMapping.DataSetTable = "Planning_Cita_Anulacion"
            tableMapping.ColumnMappings.Add("CodPlanning", "CodPlanning")
            tableMapping.ColumnMappings.Add("LinHorario", "LinHorario")
            tableMapping.ColumnMappings.Add("LinServicioEmpleado", "LinServicioEmpleado")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("LinHorarioFin", "LinHorarioFin")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("CodEmpleado", "CodEmpleado")
            tableMapping.ColumnMappings.Add("CodCliente", "CodCliente")
            tableMapping.ColumnMappings.Add("NombreCliente", "NombreCliente")
            tableMapping.ColumnMappings.Add("AnulacionFechaYHora", "AnulacionFechaYHora")
            tableMapping.ColumnMappings.Add("AnulacionCodEmpleado", "AnulacionCodEmpleado")
            tableMapping.ColumnMappings.Add("AnulacionCodMotivo", "AnulacionCodMotivo")
            tableMapping.ColumnMappings.Add("AnulacionDescMotivo", "AnulacionDescMotivo")
            tableMapping.ColumnMappings.Add("LinHorarioDescripcion", "LinHorarioDescripcion")
            tableMapping.ColumnMappings.Add("LinServicioDescricpion", "LinServicioDescricpion")
            tableMapping.ColumnMappings.Add("AnulacionNombreEmpleado", "AnulacionNombreEmpleado")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Planning_Cita_Anulacion] WHERE (([CodPlanning] = @Original_CodPlann"& _ 
                "ing) AND ([LinHorario] = @Original_LinHorario) AND ([LinServicioEmpleado] = @Ori"& _ 
                "ginal_LinServicioEmpleado) AND ([Fecha] = @Original_Fecha) AND ([LinHorarioFin] "& _ 
                "= @Original_LinHorarioFin) AND ([Descripcion] = @Original_Descripcion) AND ([Cod"& _ 
                "Empleado] = @Original_CodEmpleado) AND ([CodCliente] = @Original_CodCliente) AND"& _ 
                " ([NombreCliente] = @Original_NombreCliente) AND ([AnulacionFechaYHora] = @Origi"& _ 
                "nal_AnulacionFechaYHora) AND ([AnulacionCodEmpleado] = @Original_AnulacionCodEmp"& _ 
                "leado) AND ([AnulacionCodMotivo] = @Original_AnulacionCodMotivo) AND ([Anulacion"& _ 
                "DescMotivo] = @Original_AnulacionDescMotivo) AND ([LinHorarioDescripcion] = @Ori"& _ 
                "ginal_LinHorarioDescripcion) AND ([LinServicioDescricpion] = @Original_LinServic"& _ 
                "ioDescricpion) AND ([AnulacionNombreEmpleado] = @Original_AnulacionNombreEmplead"& _ 
                "o))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodPlanning", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodPlanning", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinHorario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinServicioEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinHorarioFin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorarioFin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionFechaYHora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionFechaYHora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionCodEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "AnulacionCodEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionCodMotivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "AnulacionCodMotivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionDescMotivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionDescMotivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinHorarioDescripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinHorarioDescripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinServicioDescricpion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinServicioDescricpion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionNombreEmpleado", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionNombreEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Planning_Cita_Anulacion] ([CodPlanning], [LinHorario], [LinServicioE"& _ 
                "mpleado], [Fecha], [LinHorarioFin], [Descripcion], [CodEmpleado], [CodCliente], "& _ 
                "[NombreCliente], [AnulacionFechaYHora], [AnulacionCodEmpleado], [AnulacionCodMot"& _ 
                "ivo], [AnulacionDescMotivo], [LinHorarioDescripcion], [LinServicioDescricpion], "& _ 
                "[AnulacionNombreEmpleado]) VALUES (@CodPlanning, @LinHorario, @LinServicioEmplea"& _ 
                "do, @Fecha, @LinHorarioFin, @Descripcion, @CodEmpleado, @CodCliente, @NombreClie"& _ 
                "nte, @AnulacionFechaYHora, @AnulacionCodEmpleado, @AnulacionCodMotivo, @Anulacion"& _ 
                "DescMotivo, @LinHorarioDescripcion, @LinServicioDescricpion, @AnulacionNombreEmp"& _ 
                "leado);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CodPlanning, LinHo"& _ 
                "rario, LinServicioEmpleado, Fecha, LinHorarioFin, Descripcion, CodEmpleado, CodC"& _ 
                "liente, NombreCliente, AnulacionFechaYHora, AnulacionCodEmpleado, AnulacionCo"& _ 
                "dMotivo, AnulacionDescMotivo, LinHorarioDescripcion, LinServicioDescricpion, Anu"& _ 
                "lacionNombreEmpleado FROM Planning_Cita_Anulacion WHERE (AnulacionFechaYHora = @"& _ 
                "AnulacionFechaYHora) AND (CodPlanning = @CodPlanning)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodPlanning", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodPlanning", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinHorario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinServicioEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinHorarioFin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorarioFin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionFechaYHora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionFechaYHora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionCodEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "AnulacionCodEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionCodMotivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "AnulacionCodMotivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionDescMotivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionDescMotivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinHorarioDescripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinHorarioDescripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinServicioDescricpion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinServicioDescricpion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionNombreEmpleado", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionNombreEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Planning_Cita_Anulacion] SET [CodPlanning] = @CodPlanning, [LinHorario] ="& _ 
                " @LinHorario, [LinServicioEmpleado] = @LinServicioEmpleado, [Fecha] = @Fecha, [L"& _ 
                "inHorarioFin] = @LinHorarioFin, [Descripcion] = @Descripcion, [CodEmpleado] = @C"& _ 
                "odEmpleado, [CodCliente] = @CodCliente, [NombreCliente] = @NombreCliente, [Anula"& _ 
                "cionFechaYHora] = @AnulacionFechaYHora, [AnulacionCodEmpleado] = @AnulacionCodEm"& _ 
                "pleado, [AnulacionCodMotivo] = @AnulacionCodMotivo, [AnulacionDescMotivo] = @Anu"& _ 
                "lacionDescMotivo, [LinHorarioDescripcion] = @LinHorarioDescripcion, [LinServicio"& _ 
                "Descricpion] = @LinServicioDescricpion, [AnulacionNombreEmpleado] = @AnulacionNo"& _ 
                "mbreEmpleado WHERE (([CodPlanning] = @Original_CodPlanning) AND ([LinHorario] = "& _ 
                "@Original_LinHorario) AND ([LinServicioEmpleado] = @Original_LinServicioEmpleado"& _ 
                ") AND ([Fecha] = @Original_Fecha) AND ([LinHorarioFin] = @Original_LinHorarioFin)"& _ 
                " AND ([Descripcion] = @Original_Descripcion) AND ([CodEmpleado] = @Original_CodE"& _ 
                "mpleado) AND ([CodCliente] = @Original_CodCliente) AND ([NombreCliente] = @Origi"& _ 
                "nal_NombreCliente) AND ([AnulacionFechaYHora] = @Original_AnulacionFechaYHora) A"& _ 
                "ND ([AnulacionCodEmpleado] = @Original_AnulacionCodEmpleado) AND ([AnulacionCodM"& _ 
                "otivo] = @Original_AnulacionCodMotivo) AND ([AnulacionDescMotivo] = @Original_An"& _ 
                "ulacionDescMotivo) AND ([LinHorarioDescripcion] = @Original_LinHorarioDescripcio"& _ 
                "n) AND ([LinServicioDescricpion] = @Original_LinServicioDescricpion) AND ([Anula"& _ 
                "cionNombreEmpleado] = @Original_AnulacionNombreEmpleado));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CodP"& _ 
                "lanning, LinHorario, LinServicioEmpleado, Fecha, LinHorarioFin, Descripcion, Cod"& _ 
                "Empleado, CodCliente, NombreCliente, AnulacionFechaYHora, AnulacionCodEmpleado, "& _ 
                "AnulacionCodMotivo, AnulacionDescMotivo, LinHorarioDescripcion, LinServicioDescr"& _ 
                "icpion, AnulacionNombreEmpleado FROM Planning_Cita_Anulacion WHERE (AnulacionFec"& _ 
                "haYHora = @AnulacionFechaYHora) AND (CodPlanning = @CodPlanning)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodPlanning", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodPlanning", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinHorario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinServicioEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinHorarioFin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorarioFin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionFechaYHora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionFechaYHora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionCodEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "AnulacionCodEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionCodMotivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "AnulacionCodMotivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionDescMotivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionDescMotivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinHorarioDescripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinHorarioDescripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LinServicioDescricpion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinServicioDescricpion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnulacionNombreEmpleado", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionNombreEmpleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodPlanning", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "CodPlanning", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinHorario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinServicioEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinServicioEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinHorarioFin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "LinHorarioFin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionFechaYHora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionFechaYHora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionCodEmpleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "AnulacionCodEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionCodMotivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "AnulacionCodMotivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionDescMotivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionDescMotivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinHorarioDescripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinHorarioDescripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LinServicioDescricpion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LinServicioDescricpion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnulacionNombreEmpleado", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnulacionNombreEmpleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        CodPlanning, LinHorario, LinServicioEmpleado, Fecha, LinHorarioFin"& _ 
                ", Descripcion, CodEmpleado, CodCliente, NombreCliente, AnulacionFechaYHora, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         AnulacionCodEmpleado, AnulacionCodMotivo, AnulacionDescMotivo, LinHora"& _ 
                "rioDescripcion, LinServicioDescricpion, AnulacionNombreEmpleado"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Plan"& _ 
                "ning_Cita_Anulacion"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPlanning.Planning_Cita_AnulacionDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPlanning.Planning_Cita_AnulacionDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPlanning.Planning_Cita_AnulacionDataTable = New DsPlanning.Planning_Cita_AnulacionDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPlanning.Planning_Cita_AnulacionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPlanning) As Integer
            Return Me.Adapter.Update(dataSet, "Planning_Cita_Anulacion")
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
        Public Overloads Overridable Function Delete(ByVal Original_CodPlanning As Decimal, ByVal Original_LinHorario As Decimal, ByVal Original_LinServicioEmpleado As Decimal, ByVal Original_Fecha As Date, ByVal Original_LinHorarioFin As Decimal, ByVal Original_Descripcion As String, ByVal Original_CodEmpleado As Decimal, ByVal Original_CodCliente As Decimal, ByVal Original_NombreCliente As String, ByVal Original_AnulacionFechaYHora As Date, ByVal Original_AnulacionCodEmpleado As Decimal, ByVal Original_AnulacionCodMotivo As Decimal, ByVal Original_AnulacionDescMotivo As String, ByVal Original_LinHorarioDescripcion As String, ByVal Original_LinServicioDescricpion As String, ByVal Original_AnulacionNombreEmpleado As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CodPlanning,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_LinHorario,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_LinServicioEmpleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_LinHorarioFin,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CodEmpleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CodCliente,Decimal)
            If (Original_NombreCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreCliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_NombreCliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_AnulacionFechaYHora,Date)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_AnulacionCodEmpleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_AnulacionCodMotivo,Decimal)
            If (Original_AnulacionDescMotivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AnulacionDescMotivo")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_AnulacionDescMotivo,String)
            End If
            If (Original_LinHorarioDescripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LinHorarioDescripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_LinHorarioDescripcion,String)
            End If
            If (Original_LinServicioDescricpion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LinServicioDescricpion")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_LinServicioDescricpion,String)
            End If
            If (Original_AnulacionNombreEmpleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AnulacionNombreEmpleado")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_AnulacionNombreEmpleado,String)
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
        Public Overloads Overridable Function Insert(ByVal CodPlanning As Decimal, ByVal LinHorario As Decimal, ByVal LinServicioEmpleado As Decimal, ByVal Fecha As Date, ByVal LinHorarioFin As Decimal, ByVal Descripcion As String, ByVal CodEmpleado As Decimal, ByVal CodCliente As Decimal, ByVal NombreCliente As String, ByVal AnulacionFechaYHora As Date, ByVal AnulacionCodEmpleado As Decimal, ByVal AnulacionCodMotivo As Decimal, ByVal AnulacionDescMotivo As String, ByVal LinHorarioDescripcion As String, ByVal LinServicioDescricpion As String, ByVal AnulacionNombreEmpleado As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodPlanning,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(LinHorario,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(LinServicioEmpleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(LinHorarioFin,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(CodEmpleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(CodCliente,Decimal)
            If (NombreCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreCliente")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(NombreCliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(AnulacionFechaYHora,Date)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(AnulacionCodEmpleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(AnulacionCodMotivo,Decimal)
            If (AnulacionDescMotivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AnulacionDescMotivo")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(AnulacionDescMotivo,String)
            End If
            If (LinHorarioDescripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LinHorarioDescripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(LinHorarioDescripcion,String)
            End If
            If (LinServicioDescricpion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LinServicioDescricpion")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(LinServicioDescricpion,String)
            End If
            If (AnulacionNombreEmpleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AnulacionNombreEmpleado")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(AnulacionNombreEmpleado,String)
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
        Public Overloads Overridable Function Update(ByVal CodPlanning As Decimal, ByVal LinHorario As Decimal, ByVal LinServicioEmpleado As Decimal, ByVal Fecha As Date, ByVal LinHorarioFin As Decimal, ByVal Descripcion As String, ByVal CodEmpleado As Decimal, ByVal CodCliente As Decimal, ByVal NombreCliente As String, ByVal AnulacionFechaYHora As Date, ByVal AnulacionCodEmpleado As Decimal, ByVal AnulacionCodMotivo As Decimal, ByVal AnulacionDescMotivo As String, ByVal LinHorarioDescripcion As String, ByVal LinServicioDescricpion As String, ByVal AnulacionNombreEmpleado As String, ByVal Original_CodPlanning As Decimal, ByVal Original_LinHorario As Decimal, ByVal Original_LinServicioEmpleado As Decimal, ByVal Original_Fecha As Date, ByVal Original_LinHorarioFin As Decimal, ByVal Original_Descripcion As String, ByVal Original_CodEmpleado As Decimal, ByVal Original_CodCliente As Decimal, ByVal Original_NombreCliente As String, ByVal Original_AnulacionFechaYHora As Date, ByVal Original_AnulacionCodEmpleado As Decimal, ByVal Original_AnulacionCodMotivo As Decimal, ByVal Original_AnulacionDescMotivo As String, ByVal Original_LinHorarioDescripcion As String, ByVal Original_LinServicioDescricpion As String, ByVal Original_AnulacionNombreEmpleado As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CodPlanning,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(LinHorario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(LinServicioEmpleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LinHorarioFin,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CodEmpleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CodCliente,Decimal)
            If (NombreCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreCliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(NombreCliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AnulacionFechaYHora,Date)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(AnulacionCodEmpleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(AnulacionCodMotivo,Decimal)
            If (AnulacionDescMotivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AnulacionDescMotivo")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(AnulacionDescMotivo,String)
            End If
            If (LinHorarioDescripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LinHorarioDescripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(LinHorarioDescripcion,String)
            End If
            If (LinServicioDescricpion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LinServicioDescricpion")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(LinServicioDescricpion,String)
            End If
            If (AnulacionNombreEmpleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AnulacionNombreEmpleado")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(AnulacionNombreEmpleado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_CodPlanning,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_LinHorario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_LinServicioEmpleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_LinHorarioFin,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_CodEmpleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_CodCliente,Decimal)
            If (Original_NombreCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreCliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_NombreCliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_AnulacionFechaYHora,Date)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_AnulacionCodEmpleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_AnulacionCodMotivo,Decimal)
            If (Original_AnulacionDescMotivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AnulacionDescMotivo")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_AnulacionDescMotivo,String)
            End If
            If (Original_LinHorarioDescripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LinHorarioDescripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_LinHorarioDescripcion,String)
            End If
            If (Original_LinServicioDescricpion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_LinServicioDescricpion")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_LinServicioDescricpion,String)
            End If
            If (Original_AnulacionNombreEmpleado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AnulacionNombreEmpleado")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_AnulacionNombreEmpleado,String)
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
        Public Overloads Overridable Function Update(ByVal LinHorario As Decimal, ByVal LinServicioEmpleado As Decimal, ByVal Fecha As Date, ByVal LinHorarioFin As Decimal, ByVal Descripcion As String, ByVal CodEmpleado As Decimal, ByVal CodCliente As Decimal, ByVal NombreCliente As String, ByVal AnulacionCodEmpleado As Decimal, ByVal AnulacionCodMotivo As Decimal, ByVal AnulacionDescMotivo As String, ByVal LinHorarioDescripcion As String, ByVal LinServicioDescricpion As String, ByVal AnulacionNombreEmpleado As String, ByVal Original_CodPlanning As Decimal, ByVal Original_LinHorario As Decimal, ByVal Original_LinServicioEmpleado As Decimal, ByVal Original_Fecha As Date, ByVal Original_LinHorarioFin As Decimal, ByVal Original_Descripcion As String, ByVal Original_CodEmpleado As Decimal, ByVal Original_CodCliente As Decimal, ByVal Original_NombreCliente As String, ByVal Original_AnulacionFechaYHora As Date, ByVal Original_AnulacionCodEmpleado As Decimal, ByVal Original_AnulacionCodMotivo As Decimal, ByVal Original_AnulacionDescMotivo As String, ByVal Original_LinHorarioDescripcion As String, ByVal Original_LinServicioDescricpion As String, ByVal Original_AnulacionNombreEmpleado As String) As Integer
            Return Me.Update(Original_CodPlanning, LinHorario, LinServicioEmpleado, Fecha, LinHorarioFin, Descripcion, CodEmpleado, CodCliente, NombreCliente, Original_AnulacionFechaYHora, AnulacionCodEmpleado, AnulacionCodMotivo, AnulacionDescMotivo, LinHorarioDescripcion, LinServicioDescricpion, AnulacionNombreEmpleado, Original_CodPlanning, Original_LinHorario, Original_LinServicioEmpleado, Original_Fecha, Original_LinHorarioFin, Original_Descripcion, Original_CodEmpleado, Original_CodCliente, Original_NombreCliente, Original_AnulacionFechaYHora, Original_AnulacionCodEmpleado, Original_AnulacionCodMotivo, Original_AnulacionDescMotivo, Original_LinHorarioDescripcion, Original_LinServicioDescricpion, Original_AnulacionNombreEmpleado)
        End Function
    End Class
    
End Namespace
