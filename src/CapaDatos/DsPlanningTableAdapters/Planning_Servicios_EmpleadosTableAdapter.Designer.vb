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
    Public Class Planning_Servicios_EmpleadosTableAdapter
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
            tableMapping.DataSetTable = "Planning_Servicios_Empleados"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Codigo_Servicio_Empleado", "Codigo_Servicio_Empleado")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Bloqueo_1", "Bloqueo_1")
            tableMapping.ColumnMappings.Add("Bloqueo_2", "Bloqueo_2")
            tableMapping.ColumnMappings.Add("Bloqueo_3", "Bloqueo_3")
            tableMapping.ColumnMappings.Add("Bloqueo_4", "Bloqueo_4")
            tableMapping.ColumnMappings.Add("Bloqueo_5", "Bloqueo_5")
            tableMapping.ColumnMappings.Add("Bloqueo_6", "Bloqueo_6")
            tableMapping.ColumnMappings.Add("Bloqueo_7", "Bloqueo_7")
            tableMapping.ColumnMappings.Add("Bloqueo_8", "Bloqueo_8")
            tableMapping.ColumnMappings.Add("Bloqueo_9", "Bloqueo_9")
            tableMapping.ColumnMappings.Add("Bloqueo_10", "Bloqueo_10")
            tableMapping.ColumnMappings.Add("Bloqueo_11", "Bloqueo_11")
            tableMapping.ColumnMappings.Add("Bloqueo_12", "Bloqueo_12")
            tableMapping.ColumnMappings.Add("Bloqueo_13", "Bloqueo_13")
            tableMapping.ColumnMappings.Add("Bloqueo_14", "Bloqueo_14")
            tableMapping.ColumnMappings.Add("Bloqueo_15", "Bloqueo_15")
            tableMapping.ColumnMappings.Add("Bloqueo_16", "Bloqueo_16")
            tableMapping.ColumnMappings.Add("Bloqueo_17", "Bloqueo_17")
            tableMapping.ColumnMappings.Add("Bloqueo_18", "Bloqueo_18")
            tableMapping.ColumnMappings.Add("Bloqueo_19", "Bloqueo_19")
            tableMapping.ColumnMappings.Add("Bloqueo_20", "Bloqueo_20")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Planning_Servicios_Empleados] WHERE (([Codigo] = @Original_Codigo) A"& _ 
                "ND ([Linea] = @Original_Linea) AND ([Codigo_Servicio_Empleado] = @Original_Codig"& _ 
                "o_Servicio_Empleado) AND ([Descripcion] = @Original_Descripcion) AND ([Bloqueo_"& _ 
                "1] = @Original_Bloqueo_1) AND ([Bloqueo_2] = @Original_Bloqueo_2) AND ([Bloqueo_"& _ 
                "3] = @Original_Bloqueo_3) AND ([Bloqueo_4] = @Original_Bloqueo_4) AND ([Bloqueo_"& _ 
                "5] = @Original_Bloqueo_5) AND ([Bloqueo_6] = @Original_Bloqueo_6) AND ([Bloqueo_"& _ 
                "7] = @Original_Bloqueo_7) AND ([Bloqueo_8] = @Original_Bloqueo_8) AND ([Bloqueo_"& _ 
                "9] = @Original_Bloqueo_9) AND ([Bloqueo_10] = @Original_Bloqueo_10) AND ([Bloque"& _ 
                "o_11] = @Original_Bloqueo_11) AND ([Bloqueo_12] = @Original_Bloqueo_12) AND ([Bl"& _ 
                "oqueo_13] = @Original_Bloqueo_13) AND ([Bloqueo_14] = @Original_Bloqueo_14) AND "& _ 
                "([Bloqueo_15] = @Original_Bloqueo_15) AND ([Bloqueo_16] = @Original_Bloqueo_16) "& _ 
                "AND ([Bloqueo_17] = @Original_Bloqueo_17) AND ([Bloqueo_18] = @Original_Bloqueo_"& _ 
                "18) AND ([Bloqueo_19] = @Original_Bloqueo_19) AND ([Bloqueo_20] = @Original_Bloq"& _ 
                "ueo_20))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Servicio_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Servicio_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_11", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_12", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_13", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_14", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_15", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_16", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_17", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_18", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_19", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_20", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Planning_Servicios_Empleados] ([Codigo], [Linea], [Codigo_Servicio_E"& _ 
                "mpleado], [Descripcion], [Bloqueo_1], [Bloqueo_2], [Bloqueo_3], [Bloqueo_4], [Bl"& _ 
                "oqueo_5], [Bloqueo_6], [Bloqueo_7], [Bloqueo_8], [Bloqueo_9], [Bloqueo_10], [Blo"& _ 
                "queo_11], [Bloqueo_12], [Bloqueo_13], [Bloqueo_14], [Bloqueo_15], [Bloqueo_16], "& _ 
                "[Bloqueo_17], [Bloqueo_18], [Bloqueo_19], [Bloqueo_20]) VALUES (@Codigo, @Linea,"& _ 
                " @Codigo_Servicio_Empleado, @Descripcion, @Bloqueo_1, @Bloqueo_2, @Bloqueo_3, @B"& _ 
                "loqueo_4, @Bloqueo_5, @Bloqueo_6, @Bloqueo_7, @Bloqueo_8, @Bloqueo_9, @Bloqueo_1"& _ 
                "0, @Bloqueo_11, @Bloqueo_12, @Bloqueo_13, @Bloqueo_14, @Bloqueo_15, @Bloqueo_16,"& _ 
                " @Bloqueo_17, @Bloqueo_18, @Bloqueo_19, @Bloqueo_20);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Co"& _ 
                "digo_Servicio_Empleado, Descripcion, Bloqueo_1, Bloqueo_2, Bloqueo_3, Bloqueo_4,"& _ 
                " Bloqueo_5, Bloqueo_6, Bloqueo_7, Bloqueo_8, Bloqueo_9, Bloqueo_10, Bloqueo_11, "& _ 
                "Bloqueo_12, Bloqueo_13, Bloqueo_14, Bloqueo_15, Bloqueo_16, Bloqueo_17, Bloqueo_"& _ 
                "18, Bloqueo_19, Bloqueo_20 FROM Planning_Servicios_Empleados WHERE (Codigo = @Co"& _ 
                "digo) AND (Linea = @Linea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Servicio_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Servicio_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_11", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_12", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_13", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_14", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_15", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_16", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_17", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_18", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_19", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_20", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Planning_Servicios_Empleados] SET [Codigo] = @Codigo, [Linea] = @Linea, ["& _ 
                "Codigo_Servicio_Empleado] = @Codigo_Servicio_Empleado, [Descripcion] = @Descripci"& _ 
                "on, [Bloqueo_1] = @Bloqueo_1, [Bloqueo_2] = @Bloqueo_2, [Bloqueo_3] = @Bloqueo_3"& _ 
                ", [Bloqueo_4] = @Bloqueo_4, [Bloqueo_5] = @Bloqueo_5, [Bloqueo_6] = @Bloqueo_6, "& _ 
                "[Bloqueo_7] = @Bloqueo_7, [Bloqueo_8] = @Bloqueo_8, [Bloqueo_9] = @Bloqueo_9, [B"& _ 
                "loqueo_10] = @Bloqueo_10, [Bloqueo_11] = @Bloqueo_11, [Bloqueo_12] = @Bloqueo_12"& _ 
                ", [Bloqueo_13] = @Bloqueo_13, [Bloqueo_14] = @Bloqueo_14, [Bloqueo_15] = @Bloqueo"& _ 
                "_15, [Bloqueo_16] = @Bloqueo_16, [Bloqueo_17] = @Bloqueo_17, [Bloqueo_18] = @Blo"& _ 
                "queo_18, [Bloqueo_19] = @Bloqueo_19, [Bloqueo_20] = @Bloqueo_20 WHERE (([Codigo]"& _ 
                " = @Original_Codigo) AND ([Linea] = @Original_Linea) AND ([Codigo_Servicio_Emple"& _ 
                "ado] = @Original_Codigo_Servicio_Empleado) AND ([Descripcion] = @Original_Descri"& _ 
                "pcion) AND ([Bloqueo_1] = @Original_Bloqueo_1) AND ([Bloqueo_2] = @Original_Bloq"& _ 
                "ueo_2) AND ([Bloqueo_3] = @Original_Bloqueo_3) AND ([Bloqueo_4] = @Original_Bloq"& _ 
                "ueo_4) AND ([Bloqueo_5] = @Original_Bloqueo_5) AND ([Bloqueo_6] = @Original_Bloq"& _ 
                "ueo_6) AND ([Bloqueo_7] = @Original_Bloqueo_7) AND ([Bloqueo_8] = @Original_Bloq"& _ 
                "ueo_8) AND ([Bloqueo_9] = @Original_Bloqueo_9) AND ([Bloqueo_10] = @Original_Bloq"& _ 
                "ueo_10) AND ([Bloqueo_11] = @Original_Bloqueo_11) AND ([Bloqueo_12] = @Original_"& _ 
                "Bloqueo_12) AND ([Bloqueo_13] = @Original_Bloqueo_13) AND ([Bloqueo_14] = @Origin"& _ 
                "al_Bloqueo_14) AND ([Bloqueo_15] = @Original_Bloqueo_15) AND ([Bloqueo_16] = @Ori"& _ 
                "ginal_Bloqueo_16) AND ([Bloqueo_17] = @Original_Bloqueo_17) AND ([Bloqueo_18] = @"& _ 
                "Original_Bloqueo_18) AND ([Bloqueo_19] = @Original_Bloqueo_19) AND ([Bloqueo_20]"& _ 
                " = @Original_Bloqueo_20));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Codigo_Servicio_Em"& _ 
                "pleado, Descripcion, Bloqueo_1, Bloqueo_2, Bloqueo_3, Bloqueo_4, Bloqueo_5, Bloq"& _ 
                "ueo_6, Bloqueo_7, Bloqueo_8, Bloqueo_9, Bloqueo_10, Bloqueo_11, Bloqueo_12, Bloq"& _ 
                "ueo_13, Bloqueo_14, Bloqueo_15, Bloqueo_16, Bloqueo_17, Bloqueo_18, Bloqueo_19, "& _ 
                "Bloqueo_20 FROM Planning_Servicios_Empleados WHERE (Codigo = @Codigo) AND (Linea"& _ 
                " = @Linea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Servicio_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Servicio_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_11", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_12", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_13", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_14", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_15", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_16", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_17", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_18", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_19", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloqueo_20", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Servicio_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Servicio_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_11", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_12", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_13", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_14", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_15", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_16", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_17", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_18", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_19", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloqueo_20", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloqueo_20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Linea, Codigo_Servicio_Empleado, Descripcion, Bloqueo_1, B"& _ 
                "loqueo_2, Bloqueo_3, Bloqueo_4, Bloqueo_5, Bloqueo_6, Bloqueo_7, Bloqueo_8, Bloq"& _ 
                "ueo_9, Bloqueo_10, Bloqueo_11, Bloqueo_12, Bloqueo_13, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Bloqueo_14, Bloqueo_15, Bloqueo_16, Bloqueo_17, Bloqueo_18, Bloqueo_19, Bloq"& _ 
                "ueo_20"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Planning_Servicios_Empleados"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPlanning.Planning_Servicios_EmpleadosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPlanning.Planning_Servicios_EmpleadosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPlanning.Planning_Servicios_EmpleadosDataTable = New DsPlanning.Planning_Servicios_EmpleadosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPlanning.Planning_Servicios_EmpleadosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPlanning) As Integer
            Return Me.Adapter.Update(dataSet, "Planning_Servicios_Empleados")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Servicio_Empleado As Decimal, ByVal Original_Descripcion As String, ByVal Original_Bloqueo_1 As String, ByVal Original_Bloqueo_2 As String, ByVal Original_Bloqueo_3 As String, ByVal Original_Bloqueo_4 As String, ByVal Original_Bloqueo_5 As String, ByVal Original_Bloqueo_6 As String, ByVal Original_Bloqueo_7 As String, ByVal Original_Bloqueo_8 As String, ByVal Original_Bloqueo_9 As String, ByVal Original_Bloqueo_10 As String, ByVal Original_Bloqueo_11 As String, ByVal Original_Bloqueo_12 As String, ByVal Original_Bloqueo_13 As String, ByVal Original_Bloqueo_14 As String, ByVal Original_Bloqueo_15 As String, ByVal Original_Bloqueo_16 As String, ByVal Original_Bloqueo_17 As String, ByVal Original_Bloqueo_18 As String, ByVal Original_Bloqueo_19 As String, ByVal Original_Bloqueo_20 As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Codigo_Servicio_Empleado,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Descripcion,String)
            End If
            If (Original_Bloqueo_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_1")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Bloqueo_1,String)
            End If
            If (Original_Bloqueo_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_2")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Bloqueo_2,String)
            End If
            If (Original_Bloqueo_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_3")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Bloqueo_3,String)
            End If
            If (Original_Bloqueo_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_4")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Bloqueo_4,String)
            End If
            If (Original_Bloqueo_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_5")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Bloqueo_5,String)
            End If
            If (Original_Bloqueo_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_6")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Bloqueo_6,String)
            End If
            If (Original_Bloqueo_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_7")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Bloqueo_7,String)
            End If
            If (Original_Bloqueo_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_8")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Bloqueo_8,String)
            End If
            If (Original_Bloqueo_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_9")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Bloqueo_9,String)
            End If
            If (Original_Bloqueo_10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_10")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Bloqueo_10,String)
            End If
            If (Original_Bloqueo_11 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_11")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Bloqueo_11,String)
            End If
            If (Original_Bloqueo_12 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_12")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Bloqueo_12,String)
            End If
            If (Original_Bloqueo_13 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_13")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Bloqueo_13,String)
            End If
            If (Original_Bloqueo_14 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_14")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Bloqueo_14,String)
            End If
            If (Original_Bloqueo_15 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_15")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Bloqueo_15,String)
            End If
            If (Original_Bloqueo_16 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_16")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Bloqueo_16,String)
            End If
            If (Original_Bloqueo_17 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_17")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Bloqueo_17,String)
            End If
            If (Original_Bloqueo_18 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_18")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Bloqueo_18,String)
            End If
            If (Original_Bloqueo_19 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_19")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Bloqueo_19,String)
            End If
            If (Original_Bloqueo_20 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_20")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Bloqueo_20,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Servicio_Empleado As Decimal, ByVal Descripcion As String, ByVal Bloqueo_1 As String, ByVal Bloqueo_2 As String, ByVal Bloqueo_3 As String, ByVal Bloqueo_4 As String, ByVal Bloqueo_5 As String, ByVal Bloqueo_6 As String, ByVal Bloqueo_7 As String, ByVal Bloqueo_8 As String, ByVal Bloqueo_9 As String, ByVal Bloqueo_10 As String, ByVal Bloqueo_11 As String, ByVal Bloqueo_12 As String, ByVal Bloqueo_13 As String, ByVal Bloqueo_14 As String, ByVal Bloqueo_15 As String, ByVal Bloqueo_16 As String, ByVal Bloqueo_17 As String, ByVal Bloqueo_18 As String, ByVal Bloqueo_19 As String, ByVal Bloqueo_20 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Codigo_Servicio_Empleado,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Descripcion,String)
            End If
            If (Bloqueo_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_1")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Bloqueo_1,String)
            End If
            If (Bloqueo_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_2")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Bloqueo_2,String)
            End If
            If (Bloqueo_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_3")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Bloqueo_3,String)
            End If
            If (Bloqueo_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_4")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Bloqueo_4,String)
            End If
            If (Bloqueo_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_5")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Bloqueo_5,String)
            End If
            If (Bloqueo_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_6")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Bloqueo_6,String)
            End If
            If (Bloqueo_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_7")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Bloqueo_7,String)
            End If
            If (Bloqueo_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_8")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Bloqueo_8,String)
            End If
            If (Bloqueo_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_9")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Bloqueo_9,String)
            End If
            If (Bloqueo_10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_10")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Bloqueo_10,String)
            End If
            If (Bloqueo_11 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_11")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Bloqueo_11,String)
            End If
            If (Bloqueo_12 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_12")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Bloqueo_12,String)
            End If
            If (Bloqueo_13 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_13")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Bloqueo_13,String)
            End If
            If (Bloqueo_14 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_14")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Bloqueo_14,String)
            End If
            If (Bloqueo_15 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_15")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Bloqueo_15,String)
            End If
            If (Bloqueo_16 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_16")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Bloqueo_16,String)
            End If
            If (Bloqueo_17 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_17")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Bloqueo_17,String)
            End If
            If (Bloqueo_18 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_18")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Bloqueo_18,String)
            End If
            If (Bloqueo_19 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_19")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Bloqueo_19,String)
            End If
            If (Bloqueo_20 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_20")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Bloqueo_20,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Servicio_Empleado As Decimal, ByVal Descripcion As String, ByVal Bloqueo_1 As String, ByVal Bloqueo_2 As String, ByVal Bloqueo_3 As String, ByVal Bloqueo_4 As String, ByVal Bloqueo_5 As String, ByVal Bloqueo_6 As String, ByVal Bloqueo_7 As String, ByVal Bloqueo_8 As String, ByVal Bloqueo_9 As String, ByVal Bloqueo_10 As String, ByVal Bloqueo_11 As String, ByVal Bloqueo_12 As String, ByVal Bloqueo_13 As String, ByVal Bloqueo_14 As String, ByVal Bloqueo_15 As String, ByVal Bloqueo_16 As String, ByVal Bloqueo_17 As String, ByVal Bloqueo_18 As String, ByVal Bloqueo_19 As String, ByVal Bloqueo_20 As String, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Servicio_Empleado As Decimal, ByVal Original_Descripcion As String, ByVal Original_Bloqueo_1 As String, ByVal Original_Bloqueo_2 As String, ByVal Original_Bloqueo_3 As String, ByVal Original_Bloqueo_4 As String, ByVal Original_Bloqueo_5 As String, ByVal Original_Bloqueo_6 As String, ByVal Original_Bloqueo_7 As String, ByVal Original_Bloqueo_8 As String, ByVal Original_Bloqueo_9 As String, ByVal Original_Bloqueo_10 As String, ByVal Original_Bloqueo_11 As String, ByVal Original_Bloqueo_12 As String, ByVal Original_Bloqueo_13 As String, ByVal Original_Bloqueo_14 As String, ByVal Original_Bloqueo_15 As String, ByVal Original_Bloqueo_16 As String, ByVal Original_Bloqueo_17 As String, ByVal Original_Bloqueo_18 As String, ByVal Original_Bloqueo_19 As String, ByVal Original_Bloqueo_20 As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Codigo_Servicio_Empleado,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Descripcion,String)
            End If
            If (Bloqueo_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Bloqueo_1,String)
            End If
            If (Bloqueo_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Bloqueo_2,String)
            End If
            If (Bloqueo_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Bloqueo_3,String)
            End If
            If (Bloqueo_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_4")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Bloqueo_4,String)
            End If
            If (Bloqueo_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_5")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Bloqueo_5,String)
            End If
            If (Bloqueo_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_6")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Bloqueo_6,String)
            End If
            If (Bloqueo_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_7")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Bloqueo_7,String)
            End If
            If (Bloqueo_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_8")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Bloqueo_8,String)
            End If
            If (Bloqueo_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_9")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Bloqueo_9,String)
            End If
            If (Bloqueo_10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_10")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Bloqueo_10,String)
            End If
            If (Bloqueo_11 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_11")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Bloqueo_11,String)
            End If
            If (Bloqueo_12 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_12")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Bloqueo_12,String)
            End If
            If (Bloqueo_13 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_13")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Bloqueo_13,String)
            End If
            If (Bloqueo_14 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_14")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Bloqueo_14,String)
            End If
            If (Bloqueo_15 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_15")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Bloqueo_15,String)
            End If
            If (Bloqueo_16 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_16")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Bloqueo_16,String)
            End If
            If (Bloqueo_17 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_17")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Bloqueo_17,String)
            End If
            If (Bloqueo_18 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_18")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Bloqueo_18,String)
            End If
            If (Bloqueo_19 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_19")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Bloqueo_19,String)
            End If
            If (Bloqueo_20 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bloqueo_20")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Bloqueo_20,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Codigo_Servicio_Empleado,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Descripcion,String)
            End If
            If (Original_Bloqueo_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Bloqueo_1,String)
            End If
            If (Original_Bloqueo_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Bloqueo_2,String)
            End If
            If (Original_Bloqueo_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Bloqueo_3,String)
            End If
            If (Original_Bloqueo_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_4")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Bloqueo_4,String)
            End If
            If (Original_Bloqueo_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_5")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Bloqueo_5,String)
            End If
            If (Original_Bloqueo_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_6")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Bloqueo_6,String)
            End If
            If (Original_Bloqueo_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_7")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Bloqueo_7,String)
            End If
            If (Original_Bloqueo_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_8")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Bloqueo_8,String)
            End If
            If (Original_Bloqueo_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_9")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Bloqueo_9,String)
            End If
            If (Original_Bloqueo_10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_10")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Bloqueo_10,String)
            End If
            If (Original_Bloqueo_11 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_11")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Bloqueo_11,String)
            End If
            If (Original_Bloqueo_12 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_12")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Bloqueo_12,String)
            End If
            If (Original_Bloqueo_13 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_13")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Bloqueo_13,String)
            End If
            If (Original_Bloqueo_14 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_14")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Bloqueo_14,String)
            End If
            If (Original_Bloqueo_15 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_15")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Bloqueo_15,String)
            End If
            If (Original_Bloqueo_16 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_16")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Bloqueo_16,String)
            End If
            If (Original_Bloqueo_17 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_17")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Bloqueo_17,String)
            End If
            If (Original_Bloqueo_18 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_18")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Bloqueo_18,String)
            End If
            If (Original_Bloqueo_19 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_19")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Bloqueo_19,String)
            End If
            If (Original_Bloqueo_20 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bloqueo_20")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Bloqueo_20,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo_Servicio_Empleado As Decimal, ByVal Descripcion As String, ByVal Bloqueo_1 As String, ByVal Bloqueo_2 As String, ByVal Bloqueo_3 As String, ByVal Bloqueo_4 As String, ByVal Bloqueo_5 As String, ByVal Bloqueo_6 As String, ByVal Bloqueo_7 As String, ByVal Bloqueo_8 As String, ByVal Bloqueo_9 As String, ByVal Bloqueo_10 As String, ByVal Bloqueo_11 As String, ByVal Bloqueo_12 As String, ByVal Bloqueo_13 As String, ByVal Bloqueo_14 As String, ByVal Bloqueo_15 As String, ByVal Bloqueo_16 As String, ByVal Bloqueo_17 As String, ByVal Bloqueo_18 As String, ByVal Bloqueo_19 As String, ByVal Bloqueo_20 As String, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Servicio_Empleado As Decimal, ByVal Original_Descripcion As String, ByVal Original_Bloqueo_1 As String, ByVal Original_Bloqueo_2 As String, ByVal Original_Bloqueo_3 As String, ByVal Original_Bloqueo_4 As String, ByVal Original_Bloqueo_5 As String, ByVal Original_Bloqueo_6 As String, ByVal Original_Bloqueo_7 As String, ByVal Original_Bloqueo_8 As String, ByVal Original_Bloqueo_9 As String, ByVal Original_Bloqueo_10 As String, ByVal Original_Bloqueo_11 As String, ByVal Original_Bloqueo_12 As String, ByVal Original_Bloqueo_13 As String, ByVal Original_Bloqueo_14 As String, ByVal Original_Bloqueo_15 As String, ByVal Original_Bloqueo_16 As String, ByVal Original_Bloqueo_17 As String, ByVal Original_Bloqueo_18 As String, ByVal Original_Bloqueo_19 As String, ByVal Original_Bloqueo_20 As String) As Integer
            Return Me.Update(Original_Codigo, Original_Linea, Codigo_Servicio_Empleado, Descripcion, Bloqueo_1, Bloqueo_2, Bloqueo_3, Bloqueo_4, Bloqueo_5, Bloqueo_6, Bloqueo_7, Bloqueo_8, Bloqueo_9, Bloqueo_10, Bloqueo_11, Bloqueo_12, Bloqueo_13, Bloqueo_14, Bloqueo_15, Bloqueo_16, Bloqueo_17, Bloqueo_18, Bloqueo_19, Bloqueo_20, Original_Codigo, Original_Linea, Original_Codigo_Servicio_Empleado, Original_Descripcion, Original_Bloqueo_1, Original_Bloqueo_2, Original_Bloqueo_3, Original_Bloqueo_4, Original_Bloqueo_5, Original_Bloqueo_6, Original_Bloqueo_7, Original_Bloqueo_8, Original_Bloqueo_9, Original_Bloqueo_10, Original_Bloqueo_11, Original_Bloqueo_12, Original_Bloqueo_13, Original_Bloqueo_14, Original_Bloqueo_15, Original_Bloqueo_16, Original_Bloqueo_17, Original_Bloqueo_18, Original_Bloqueo_19, Original_Bloqueo_20)
        End Function
    End Class
    
End Namespace
