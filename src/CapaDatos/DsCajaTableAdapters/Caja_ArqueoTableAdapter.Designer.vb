Namespace DsCajaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Caja_ArqueoTableAdapter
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
            tableMapping.DataSetTable = "Caja_Arqueo"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Total_Entradas", "Total_Entradas")
            tableMapping.ColumnMappings.Add("Total_Salidas", "Total_Salidas")
            tableMapping.ColumnMappings.Add("Total_Caja", "Total_Caja")
            tableMapping.ColumnMappings.Add("Deposito_Continuo", "Deposito_Continuo")
            tableMapping.ColumnMappings.Add("Deposito_T1", "Deposito_T1")
            tableMapping.ColumnMappings.Add("Deposito_T2", "Deposito_T2")
            tableMapping.ColumnMappings.Add("Deposito_T3", "Deposito_T3")
            tableMapping.ColumnMappings.Add("Deposito_T4", "Deposito_T4")
            tableMapping.ColumnMappings.Add("Deposito_T5", "Deposito_T5")
            tableMapping.ColumnMappings.Add("Total_Efectivo_T1", "Total_Efectivo_T1")
            tableMapping.ColumnMappings.Add("Total_Efectivo_T2", "Total_Efectivo_T2")
            tableMapping.ColumnMappings.Add("Total_Efectivo_T3", "Total_Efectivo_T3")
            tableMapping.ColumnMappings.Add("Total_Efectivo_T4", "Total_Efectivo_T4")
            tableMapping.ColumnMappings.Add("Total_Efectivo_T5", "Total_Efectivo_T5")
            tableMapping.ColumnMappings.Add("Fecha_Ult_Actualizacion", "Fecha_Ult_Actualizacion")
            tableMapping.ColumnMappings.Add("Hora_Ult_Actualizacion", "Hora_Ult_Actualizacion")
            tableMapping.ColumnMappings.Add("Estado_Caja", "Estado_Caja")
            tableMapping.ColumnMappings.Add("Estado_T1", "Estado_T1")
            tableMapping.ColumnMappings.Add("Estado_T2", "Estado_T2")
            tableMapping.ColumnMappings.Add("Estado_T3", "Estado_T3")
            tableMapping.ColumnMappings.Add("Estado_T4", "Estado_T4")
            tableMapping.ColumnMappings.Add("Estado_T5", "Estado_T5")
            tableMapping.ColumnMappings.Add("Turno_Activo", "Turno_Activo")
            tableMapping.ColumnMappings.Add("Fecha_Apertura_Caja", "Fecha_Apertura_Caja")
            tableMapping.ColumnMappings.Add("Fecha_Apertura_T1", "Fecha_Apertura_T1")
            tableMapping.ColumnMappings.Add("Fecha_Apertura_T2", "Fecha_Apertura_T2")
            tableMapping.ColumnMappings.Add("Fecha_Apertura_T3", "Fecha_Apertura_T3")
            tableMapping.ColumnMappings.Add("Fecha_Apertura_T4", "Fecha_Apertura_T4")
            tableMapping.ColumnMappings.Add("Fecha_Apertura_T5", "Fecha_Apertura_T5")
            tableMapping.ColumnMappings.Add("Fecha_Cierre_Caja", "Fecha_Cierre_Caja")
            tableMapping.ColumnMappings.Add("Fecha_Cierre_T1", "Fecha_Cierre_T1")
            tableMapping.ColumnMappings.Add("Fecha_Cierre_T2", "Fecha_Cierre_T2")
            tableMapping.ColumnMappings.Add("Fecha_Cierre_T3", "Fecha_Cierre_T3")
            tableMapping.ColumnMappings.Add("Fecha_Cierre_T4", "Fecha_Cierre_T4")
            tableMapping.ColumnMappings.Add("Fecha_Cierre_T5", "Fecha_Cierre_T5")
            tableMapping.ColumnMappings.Add("Empleado_Cierre_Caja", "Empleado_Cierre_Caja")
            tableMapping.ColumnMappings.Add("Empleado_Cierre_T1", "Empleado_Cierre_T1")
            tableMapping.ColumnMappings.Add("Empleado_Cierre_T2", "Empleado_Cierre_T2")
            tableMapping.ColumnMappings.Add("Empleado_Cierre_T3", "Empleado_Cierre_T3")
            tableMapping.ColumnMappings.Add("Empleado_Cierre_T4", "Empleado_Cierre_T4")
            tableMapping.ColumnMappings.Add("Empleado_Cierre_T5", "Empleado_Cierre_T5")
            tableMapping.ColumnMappings.Add("ActualizadoBI", "ActualizadoBI")
            tableMapping.ColumnMappings.Add("ActualizadoGstock", "ActualizadoGstock")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Caja_Arqueo] WHERE (([Terminal] = @Original_Terminal) AND ([Fecha] "& _ 
                "= @Original_Fecha) AND ([Total_Entradas] = @Original_Total_Entradas) AND ([Total"& _ 
                "_Salidas] = @Original_Total_Salidas) AND ([Total_Caja] = @Original_Total_Caja) A"& _ 
                "ND ([Deposito_Continuo] = @Original_Deposito_Continuo) AND ([Deposito_T1] = @Ori"& _ 
                "ginal_Deposito_T1) AND ([Deposito_T2] = @Original_Deposito_T2) AND ([Deposito_T3"& _ 
                "] = @Original_Deposito_T3) AND ([Deposito_T4] = @Original_Deposito_T4) AND ([Dep"& _ 
                "osito_T5] = @Original_Deposito_T5) AND ([Total_Efectivo_T1] = @Original_Total_Ef"& _ 
                "ectivo_T1) AND ([Total_Efectivo_T2] = @Original_Total_Efectivo_T2) AND ([Total_E"& _ 
                "fectivo_T3] = @Original_Total_Efectivo_T3) AND ([Total_Efectivo_T4] = @Original_"& _ 
                "Total_Efectivo_T4) AND ([Total_Efectivo_T5] = @Original_Total_Efectivo_T5) AND (["& _ 
                "Fecha_Ult_Actualizacion] = @Original_Fecha_Ult_Actualizacion) AND ([Hora_Ult_Actu"& _ 
                "alizacion] = @Original_Hora_Ult_Actualizacion) AND ([Estado_Caja] = @Original_Est"& _ 
                "ado_Caja) AND ([Estado_T1] = @Original_Estado_T1) AND ([Estado_T2] = @Original_E"& _ 
                "stado_T2) AND ([Estado_T3] = @Original_Estado_T3) AND ([Estado_T4] = @Original_E"& _ 
                "stado_T4) AND ([Estado_T5] = @Original_Estado_T5) AND ([Turno_Activo] = @Origina"& _ 
                "l_Turno_Activo) AND ([Fecha_Apertura_Caja] = @Original_Fecha_Apertura_Caja) AND "& _ 
                "([Fecha_Apertura_T1] = @Original_Fecha_Apertura_T1) AND ([Fecha_Apertura_T2] = @"& _ 
                "Original_Fecha_Apertura_T2) AND ([Fecha_Apertura_T3] = @Original_Fecha_Apertura_"& _ 
                "T3) AND ([Fecha_Apertura_T4] = @Original_Fecha_Apertura_T4) AND ([Fecha_Apertura"& _ 
                "_T5] = @Original_Fecha_Apertura_T5) AND ([Fecha_Cierre_Caja] = @Original_Fecha_C"& _ 
                "ierre_Caja) AND ([Fecha_Cierre_T1] = @Original_Fecha_Cierre_T1) AND ([Fecha_Cier"& _ 
                "re_T2] = @Original_Fecha_Cierre_T2) AND ([Fecha_Cierre_T3] = @Original_Fecha_Cie"& _ 
                "rre_T3) AND ([Fecha_Cierre_T4] = @Original_Fecha_Cierre_T4) AND ([Fecha_Cierre_T5"& _ 
                "] = @Original_Fecha_Cierre_T5) AND ([Empleado_Cierre_Caja] = @Original_Empleado_"& _ 
                "Cierre_Caja) AND ([Empleado_Cierre_T1] = @Original_Empleado_Cierre_T1) AND ([Emp"& _ 
                "leado_Cierre_T2] = @Original_Empleado_Cierre_T2) AND ([Empleado_Cierre_T3] = @Or"& _ 
                "iginal_Empleado_Cierre_T3) AND ([Empleado_Cierre_T4] = @Original_Empleado_Cierre"& _ 
                "_T4) AND ([Empleado_Cierre_T5] = @Original_Empleado_Cierre_T5) AND ([ActualizadoB"& _ 
                "I] = @Original_ActualizadoBI) AND ([ActualizadoGstock] = @Original_ActualizadoGst"& _ 
                "ock))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Entradas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Entradas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Salidas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Salidas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Caja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_Continuo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_Continuo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Efectivo_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Efectivo_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Efectivo_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Efectivo_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Efectivo_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Ult_Actualizacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ult_Actualizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Ult_Actualizacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Ult_Actualizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_Caja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno_Activo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_Caja", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_T1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_T2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_T3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_T4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_T5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_Caja", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_T1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_T2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_T3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_T4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_T5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_Caja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActualizadoBI", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActualizadoBI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActualizadoGstock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActualizadoGstock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Caja_Arqueo] SET [Terminal] = @Terminal, [Fecha] = @Fecha, [Total_Entrad"& _ 
                "as] = @Total_Entradas, [Total_Salidas] = @Total_Salidas, [Total_Caja] = @Total_C"& _ 
                "aja, [Deposito_Continuo] = @Deposito_Continuo, [Deposito_T1] = @Deposito_T1, [De"& _ 
                "posito_T2] = @Deposito_T2, [Deposito_T3] = @Deposito_T3, [Deposito_T4] = @Deposi"& _ 
                "to_T4, [Deposito_T5] = @Deposito_T5, [Total_Efectivo_T1] = @Total_Efectivo_T1, ["& _ 
                "Total_Efectivo_T2] = @Total_Efectivo_T2, [Total_Efectivo_T3] = @Total_Efectivo_T"& _ 
                "3, [Total_Efectivo_T4] = @Total_Efectivo_T4, [Total_Efectivo_T5] = @Total_Efecti"& _ 
                "vo_T5, [Fecha_Ult_Actualizacion] = @Fecha_Ult_Actualizacion, [Hora_Ult_Actualiza"& _ 
                "cion] = @Hora_Ult_Actualizacion, [Estado_Caja] = @Estado_Caja, [Estado_T1] = @Es"& _ 
                "tado_T1, [Estado_T2] = @Estado_T2, [Estado_T3] = @Estado_T3, [Estado_T4] = @Esta"& _ 
                "do_T4, [Estado_T5] = @Estado_T5, [Turno_Activo] = @Turno_Activo, [Fecha_Apertura"& _ 
                "_Caja] = @Fecha_Apertura_Caja, [Fecha_Apertura_T1] = @Fecha_Apertura_T1, [Fecha_A"& _ 
                "pertura_T2] = @Fecha_Apertura_T2, [Fecha_Apertura_T3] = @Fecha_Apertura_T3, [Fecha"& _ 
                "_Apertura_T4] = @Fecha_Apertura_T4, [Fecha_Apertura_T5] = @Fecha_Apertura_T5, [Fe"& _ 
                "cha_Cierre_Caja] = @Fecha_Cierre_Caja, [Fecha_Cierre_T1] = @Fecha_Cierre_T1, [Fec"& _ 
                "ha_Cierre_T2] = @Fecha_Cierre_T2, [Fecha_Cierre_T3] = @Fecha_Cierre_T3, [Fecha_Ci"& _ 
                "erre_T4] = @Fecha_Cierre_T4, [Fecha_Cierre_T5] = @Fecha_Cierre_T5, [Empleado_Cier"& _ 
                "re_Caja] = @Empleado_Cierre_Caja, [Empleado_Cierre_T1] = @Empleado_Cierre_T1, [Em"& _ 
                "pleado_Cierre_T2] = @Empleado_Cierre_T2, [Empleado_Cierre_T3] = @Empleado_Cierre_"& _ 
                "T3, [Empleado_Cierre_T4] = @Empleado_Cierre_T4, [Empleado_Cierre_T5] = @Empleado_"& _ 
                "Cierre_T5, [ActualizadoBI] = @ActualizadoBI, [ActualizadoGstock] = @ActualizadoGs"& _ 
                "tock WHERE (([Terminal] = @Original_Terminal) AND ([Fecha] = @Original_Fecha) AN"& _ 
                "D ([Total_Entradas] = @Original_Total_Entradas) AND ([Total_Salidas] = @Original"& _ 
                "_Total_Salidas) AND ([Total_Caja] = @Original_Total_Caja) AND ([Deposito_Continuo"& _ 
                "] = @Original_Deposito_Continuo) AND ([Deposito_T1] = @Original_Deposito_T1) AND"& _ 
                " ([Deposito_T2] = @Original_Deposito_T2) AND ([Deposito_T3] = @Original_Deposito_"& _ 
                "T3) AND ([Deposito_T4] = @Original_Deposito_T4) AND ([Deposito_T5] = @Original_De"& _ 
                "posito_T5) AND ([Total_Efectivo_T1] = @Original_Total_Efectivo_T1) AND ([Total_Ef"& _ 
                "ectivo_T2] = @Original_Total_Efectivo_T2) AND ([Total_Efectivo_T3] = @Original_To"& _ 
                "tal_Efectivo_T3) AND ([Total_Efectivo_T4] = @Original_Total_Efectivo_T4) AND ([To"& _ 
                "tal_Efectivo_T5] = @Original_Total_Efectivo_T5) AND ([Fecha_Ult_Actualizacion] = "& _ 
                "@Original_Fecha_Ult_Actualizacion) AND ([Hora_Ult_Actualizacion] = @Original_Hor"& _ 
                "a_Ult_Actualizacion) AND ([Estado_Caja] = @Original_Estado_Caja) AND ([Estado_T1"& _ 
                "] = @Original_Estado_T1) AND ([Estado_T2] = @Original_Estado_T2) AND ([Estado_T3"& _ 
                "] = @Original_Estado_T3) AND ([Estado_T4] = @Original_Estado_T4) AND ([Estado_T5"& _ 
                "] = @Original_Estado_T5) AND ([Turno_Activo] = @Original_Turno_Activo) AND ([Fech"& _ 
                "a_Apertura_Caja] = @Original_Fecha_Apertura_Caja) AND ([Fecha_Apertura_T1] = @Ori"& _ 
                "ginal_Fecha_Apertura_T1) AND ([Fecha_Apertura_T2] = @Original_Fecha_Apertura_T2) "& _ 
                "AND ([Fecha_Apertura_T3] = @Original_Fecha_Apertura_T3) AND ([Fecha_Apertura_T4]"& _ 
                " = @Original_Fecha_Apertura_T4) AND ([Fecha_Apertura_T5] = @Original_Fecha_Apertu"& _ 
                "ra_T5) AND ([Fecha_Cierre_Caja] = @Original_Fecha_Cierre_Caja) AND ([Fecha_Cierre"& _ 
                "_T1] = @Original_Fecha_Cierre_T1) AND ([Fecha_Cierre_T2] = @Original_Fecha_Cierre"& _ 
                "_T2) AND ([Fecha_Cierre_T3] = @Original_Fecha_Cierre_T3) AND ([Fecha_Cierre_T4] ="& _ 
                " @Original_Fecha_Cierre_T4) AND ([Fecha_Cierre_T5] = @Original_Fecha_Cierre_T5) "& _ 
                "AND ([Empleado_Cierre_Caja] = @Original_Empleado_Cierre_Caja) AND ([Empleado_Cier"& _ 
                "re_T1] = @Original_Empleado_Cierre_T1) AND ([Empleado_Cierre_T2] = @Original_Empl"& _ 
                "eado_Cierre_T2) AND ([Empleado_Cierre_T3] = @Original_Empleado_Cierre_T3) AND (["& _ 
                "Empleado_Cierre_T4] = @Original_Empleado_Cierre_T4) AND ([Empleado_Cierre_T5] = @"& _ 
                "Original_Empleado_Cierre_T5) AND ([ActualizadoBI] = @Original_ActualizadoBI) AND "& _ 
                "([ActualizadoGstock] = @Original_ActualizadoGstock));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, F"& _ 
                "echa, Total_Entradas, Total_Salidas, Total_Caja, Deposito_Continuo, Deposito_T1,"& _ 
                " Deposito_T2, Deposito_T3, Deposito_T4, Deposito_T5, Total_Efectivo_T1, Total_Ef"& _ 
                "ectivo_T2, Total_Efectivo_T3, Total_Efectivo_T4, Total_Efectivo_T5, Fecha_Ult_Ac"& _ 
                "tualizacion, Hora_Ult_Actualizacion, Estado_Caja, Estado_T1, Estado_T2, Estado_T"& _ 
                "3, Estado_T4, Estado_T5, Turno_Activo, Fecha_Apertura_Caja, Fecha_Apertura_T1, F"& _ 
                "echa_Apertura_T2, Fecha_Apertura_T3, Fecha_Apertura_T4, Fecha_Apertura_T5, Fecha"& _ 
                "_Cierre_Caja, Fecha_Cierre_T1, Fecha_Cierre_T2, Fecha_Cierre_T3, Fecha_Cierre_T4"& _ 
                ", Fecha_Cierre_T5, Empleado_Cierre_Caja, Empleado_Cierre_T1, Empleado_Cierre_T2,"& _ 
                " Empleado_Cierre_T3, Empleado_Cierre_T4, Empleado_Cierre_T5, ActualizadoBI, Actu"& _ 
                "alizadoGstock FROM Caja_Arqueo WHERE (Fecha = @Fecha) AND (Terminal = @Terminal)"& _ 
                ""
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Entradas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Entradas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Salidas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Salidas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Caja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deposito_Continuo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_Continuo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deposito_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deposito_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deposito_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deposito_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deposito_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Efectivo_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Efectivo_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Efectivo_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Efectivo_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Efectivo_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Ult_Actualizacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ult_Actualizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Ult_Actualizacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Ult_Actualizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado_Caja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno_Activo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Apertura_Caja", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Apertura_T1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Apertura_T2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Apertura_T3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Apertura_T4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Apertura_T5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Cierre_Caja", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Cierre_T1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Cierre_T2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Cierre_T3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Cierre_T4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Cierre_T5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Cierre_Caja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Cierre_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Cierre_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Cierre_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Cierre_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Cierre_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActualizadoBI", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActualizadoBI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActualizadoGstock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActualizadoGstock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Entradas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Entradas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Salidas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Salidas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Caja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_Continuo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_Continuo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposito_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Deposito_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Efectivo_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Efectivo_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Efectivo_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Efectivo_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Efectivo_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Efectivo_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Ult_Actualizacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ult_Actualizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Ult_Actualizacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Ult_Actualizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_Caja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno_Activo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_Caja", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_T1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_T2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_T3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_T4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Apertura_T5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Apertura_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_Caja", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_T1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_T2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_T3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_T4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Cierre_T5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Cierre_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_Caja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_T1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_T2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_T3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_T4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Cierre_T5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Cierre_T5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActualizadoBI", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActualizadoBI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActualizadoGstock", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActualizadoGstock", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Fecha, Total_Entradas, Total_Salidas, Total_Caja, Deposit"& _ 
                "o_Continuo, Deposito_T1, Deposito_T2, Deposito_T3, Deposito_T4, Deposito_T5, Tot"& _ 
                "al_Efectivo_T1, Total_Efectivo_T2, Total_Efectivo_T3, Total_Efectivo_T4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " Total_Efectivo_T5, Fecha_Ult_Actualizacion, Hora_Ult_Actualizacion, Estado_Caja"& _ 
                ", Estado_T1, Estado_T2, Estado_T3, Estado_T4, Estado_T5, Turno_Activo, Fecha_Ape"& _ 
                "rtura_Caja, Fecha_Apertura_T1, Fecha_Apertura_T2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "    Fecha_Apertura_T3, Fecha_Apertura_T4, Fecha_Apertura_T5, Fecha_Cierre_Caja,"& _ 
                " Fecha_Cierre_T1, Fecha_Cierre_T2, Fecha_Cierre_T3, Fecha_Cierre_T4, Fecha_Cierre"& _ 
                "_T5, Empleado_Cierre_Caja, Empleado_Cierre_T1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       "& _ 
                "  Empleado_Cierre_T2, Empleado_Cierre_T3, Empleado_Cierre_T4, Empleado_Cierre_T5, ActualizadoBI, Act"& _ 
                "ualizadoGstock"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Caja_Arqueo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsCaja.Caja_ArqueoDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsCaja.Caja_ArqueoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsCaja.Caja_ArqueoDataTable = New DsCaja.Caja_ArqueoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsCaja.Caja_ArqueoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsCaja) As Integer
            Return Me.Adapter.Update(dataSet, "Caja_Arqueo")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Total_Entradas As Decimal, ByVal Original_Total_Salidas As Decimal, ByVal Original_Total_Caja As Decimal, ByVal Original_Deposito_Continuo As Decimal, ByVal Original_Deposito_T1 As Decimal, ByVal Original_Deposito_T2 As Decimal, ByVal Original_Deposito_T3 As Decimal, ByVal Original_Deposito_T4 As Decimal, ByVal Original_Deposito_T5 As Decimal, ByVal Original_Total_Efectivo_T1 As Decimal, ByVal Original_Total_Efectivo_T2 As Decimal, ByVal Original_Total_Efectivo_T3 As Decimal, ByVal Original_Total_Efectivo_T4 As Decimal, ByVal Original_Total_Efectivo_T5 As Decimal, ByVal Original_Fecha_Ult_Actualizacion As Date, ByVal Original_Hora_Ult_Actualizacion As Date, ByVal Original_Estado_Caja As Decimal, ByVal Original_Estado_T1 As Decimal, ByVal Original_Estado_T2 As Decimal, ByVal Original_Estado_T3 As Decimal, ByVal Original_Estado_T4 As Decimal, ByVal Original_Estado_T5 As Decimal, ByVal Original_Turno_Activo As Decimal, ByVal Original_Fecha_Apertura_Caja As Date, ByVal Original_Fecha_Apertura_T1 As Date, ByVal Original_Fecha_Apertura_T2 As Date, ByVal Original_Fecha_Apertura_T3 As Date, ByVal Original_Fecha_Apertura_T4 As Date, ByVal Original_Fecha_Apertura_T5 As Date, ByVal Original_Fecha_Cierre_Caja As Date, ByVal Original_Fecha_Cierre_T1 As Date, ByVal Original_Fecha_Cierre_T2 As Date, ByVal Original_Fecha_Cierre_T3 As Date, ByVal Original_Fecha_Cierre_T4 As Date, ByVal Original_Fecha_Cierre_T5 As Date, ByVal Original_Empleado_Cierre_Caja As Decimal, ByVal Original_Empleado_Cierre_T1 As Decimal, ByVal Original_Empleado_Cierre_T2 As Decimal, ByVal Original_Empleado_Cierre_T3 As Decimal, ByVal Original_Empleado_Cierre_T4 As Decimal, ByVal Original_Empleado_Cierre_T5 As Decimal, ByVal Original_ActualizadoBI As Boolean, ByVal Original_ActualizadoGstock As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Total_Entradas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Total_Salidas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Total_Caja,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Deposito_Continuo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Deposito_T1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Deposito_T2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Deposito_T3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Deposito_T4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Deposito_T5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Total_Efectivo_T1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Total_Efectivo_T2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Total_Efectivo_T3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Total_Efectivo_T4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Total_Efectivo_T5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Fecha_Ult_Actualizacion,Date)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Hora_Ult_Actualizacion,Date)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Estado_Caja,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Estado_T1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Estado_T2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Estado_T3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Estado_T4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Estado_T5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Turno_Activo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Fecha_Apertura_Caja,Date)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Fecha_Apertura_T1,Date)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Fecha_Apertura_T2,Date)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Fecha_Apertura_T3,Date)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Fecha_Apertura_T4,Date)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Fecha_Apertura_T5,Date)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Fecha_Cierre_Caja,Date)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Fecha_Cierre_T1,Date)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Fecha_Cierre_T2,Date)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Fecha_Cierre_T3,Date)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Fecha_Cierre_T4,Date)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Fecha_Cierre_T5,Date)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Empleado_Cierre_Caja,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Empleado_Cierre_T1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Empleado_Cierre_T2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Empleado_Cierre_T3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Empleado_Cierre_T4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Empleado_Cierre_T5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_ActualizadoBI,Boolean)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_ActualizadoGstock,Boolean)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Terminal As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Total_Entradas As Decimal,  _
                    ByVal Total_Salidas As Decimal,  _
                    ByVal Total_Caja As Decimal,  _
                    ByVal Deposito_Continuo As Decimal,  _
                    ByVal Deposito_T1 As Decimal,  _
                    ByVal Deposito_T2 As Decimal,  _
                    ByVal Deposito_T3 As Decimal,  _
                    ByVal Deposito_T4 As Decimal,  _
                    ByVal Deposito_T5 As Decimal,  _
                    ByVal Total_Efectivo_T1 As Decimal,  _
                    ByVal Total_Efectivo_T2 As Decimal,  _
                    ByVal Total_Efectivo_T3 As Decimal,  _
                    ByVal Total_Efectivo_T4 As Decimal,  _
                    ByVal Total_Efectivo_T5 As Decimal,  _
                    ByVal Fecha_Ult_Actualizacion As Date,  _
                    ByVal Hora_Ult_Actualizacion As Date,  _
                    ByVal Estado_Caja As Decimal,  _
                    ByVal Estado_T1 As Decimal,  _
                    ByVal Estado_T2 As Decimal,  _
                    ByVal Estado_T3 As Decimal,  _
                    ByVal Estado_T4 As Decimal,  _
                    ByVal Estado_T5 As Decimal,  _
                    ByVal Turno_Activo As Decimal,  _
                    ByVal Fecha_Apertura_Caja As Date,  _
                    ByVal Fecha_Apertura_T1 As Date,  _
                    ByVal Fecha_Apertura_T2 As Date,  _
                    ByVal Fecha_Apertura_T3 As Date,  _
                    ByVal Fecha_Apertura_T4 As Date,  _
                    ByVal Fecha_Apertura_T5 As Date,  _
                    ByVal Fecha_Cierre_Caja As Date,  _
                    ByVal Fecha_Cierre_T1 As Date,  _
                    ByVal Fecha_Cierre_T2 As Date,  _
                    ByVal Fecha_Cierre_T3 As Date,  _
                    ByVal Fecha_Cierre_T4 As Date,  _
                    ByVal Fecha_Cierre_T5 As Date,  _
                    ByVal Empleado_Cierre_Caja As Decimal,  _
                    ByVal Empleado_Cierre_T1 As Decimal,  _
                    ByVal Empleado_Cierre_T2 As Decimal,  _
                    ByVal Empleado_Cierre_T3 As Decimal,  _
                    ByVal Empleado_Cierre_T4 As Decimal,  _
                    ByVal Empleado_Cierre_T5 As Decimal,  _
                    ByVal ActualizadoBI As Boolean,  _
                    ByVal ActualizadoGstock As Boolean,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Total_Entradas As Decimal,  _
                    ByVal Original_Total_Salidas As Decimal,  _
                    ByVal Original_Total_Caja As Decimal,  _
                    ByVal Original_Deposito_Continuo As Decimal,  _
                    ByVal Original_Deposito_T1 As Decimal,  _
                    ByVal Original_Deposito_T2 As Decimal,  _
                    ByVal Original_Deposito_T3 As Decimal,  _
                    ByVal Original_Deposito_T4 As Decimal,  _
                    ByVal Original_Deposito_T5 As Decimal,  _
                    ByVal Original_Total_Efectivo_T1 As Decimal,  _
                    ByVal Original_Total_Efectivo_T2 As Decimal,  _
                    ByVal Original_Total_Efectivo_T3 As Decimal,  _
                    ByVal Original_Total_Efectivo_T4 As Decimal,  _
                    ByVal Original_Total_Efectivo_T5 As Decimal,  _
                    ByVal Original_Fecha_Ult_Actualizacion As Date,  _
                    ByVal Original_Hora_Ult_Actualizacion As Date,  _
                    ByVal Original_Estado_Caja As Decimal,  _
                    ByVal Original_Estado_T1 As Decimal,  _
                    ByVal Original_Estado_T2 As Decimal,  _
                    ByVal Original_Estado_T3 As Decimal,  _
                    ByVal Original_Estado_T4 As Decimal,  _
                    ByVal Original_Estado_T5 As Decimal,  _
                    ByVal Original_Turno_Activo As Decimal,  _
                    ByVal Original_Fecha_Apertura_Caja As Date,  _
                    ByVal Original_Fecha_Apertura_T1 As Date,  _
                    ByVal Original_Fecha_Apertura_T2 As Date,  _
                    ByVal Original_Fecha_Apertura_T3 As Date,  _
                    ByVal Original_Fecha_Apertura_T4 As Date,  _
                    ByVal Original_Fecha_Apertura_T5 As Date,  _
                    ByVal Original_Fecha_Cierre_Caja As Date,  _
                    ByVal Original_Fecha_Cierre_T1 As Date,  _
                    ByVal Original_Fecha_Cierre_T2 As Date,  _
                    ByVal Original_Fecha_Cierre_T3 As Date,  _
                    ByVal Original_Fecha_Cierre_T4 As Date,  _
                    ByVal Original_Fecha_Cierre_T5 As Date,  _
                    ByVal Original_Empleado_Cierre_Caja As Decimal,  _
                    ByVal Original_Empleado_Cierre_T1 As Decimal,  _
                    ByVal Original_Empleado_Cierre_T2 As Decimal,  _
                    ByVal Original_Empleado_Cierre_T3 As Decimal,  _
                    ByVal Original_Empleado_Cierre_T4 As Decimal,  _
                    ByVal Original_Empleado_Cierre_T5 As Decimal,  _
                    ByVal Original_ActualizadoBI As Boolean,  _
                    ByVal Original_ActualizadoGstock As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Total_Entradas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Total_Salidas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Total_Caja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Deposito_Continuo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Deposito_T1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Deposito_T2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Deposito_T3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Deposito_T4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Deposito_T5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Total_Efectivo_T1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Total_Efectivo_T2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Total_Efectivo_T3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Total_Efectivo_T4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Total_Efectivo_T5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Fecha_Ult_Actualizacion,Date)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Hora_Ult_Actualizacion,Date)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Estado_Caja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Estado_T1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Estado_T2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Estado_T3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Estado_T4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Estado_T5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Turno_Activo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Fecha_Apertura_Caja,Date)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Fecha_Apertura_T1,Date)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Fecha_Apertura_T2,Date)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Fecha_Apertura_T3,Date)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Fecha_Apertura_T4,Date)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Fecha_Apertura_T5,Date)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Fecha_Cierre_Caja,Date)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Fecha_Cierre_T1,Date)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Fecha_Cierre_T2,Date)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Fecha_Cierre_T3,Date)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Fecha_Cierre_T4,Date)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Fecha_Cierre_T5,Date)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Empleado_Cierre_Caja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Empleado_Cierre_T1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Empleado_Cierre_T2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Empleado_Cierre_T3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Empleado_Cierre_T4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Empleado_Cierre_T5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ActualizadoBI,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(ActualizadoGstock,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Total_Entradas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Total_Salidas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Total_Caja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Deposito_Continuo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Deposito_T1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Deposito_T2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Deposito_T3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Deposito_T4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Deposito_T5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Total_Efectivo_T1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Total_Efectivo_T2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Total_Efectivo_T3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Total_Efectivo_T4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Total_Efectivo_T5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Fecha_Ult_Actualizacion,Date)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Hora_Ult_Actualizacion,Date)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Estado_Caja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Estado_T1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Estado_T2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Estado_T3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Estado_T4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Estado_T5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Turno_Activo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Fecha_Apertura_Caja,Date)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Fecha_Apertura_T1,Date)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Fecha_Apertura_T2,Date)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Fecha_Apertura_T3,Date)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Fecha_Apertura_T4,Date)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Fecha_Apertura_T5,Date)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Fecha_Cierre_Caja,Date)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Fecha_Cierre_T1,Date)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Fecha_Cierre_T2,Date)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Fecha_Cierre_T3,Date)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Fecha_Cierre_T4,Date)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Fecha_Cierre_T5,Date)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Empleado_Cierre_Caja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Empleado_Cierre_T1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Empleado_Cierre_T2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Empleado_Cierre_T3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Empleado_Cierre_T4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Empleado_Cierre_T5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_ActualizadoBI,Boolean)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_ActualizadoGstock,Boolean)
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
                    ByVal Total_Entradas As Decimal,  _
                    ByVal Total_Salidas As Decimal,  _
                    ByVal Total_Caja As Decimal,  _
                    ByVal Deposito_Continuo As Decimal,  _
                    ByVal Deposito_T1 As Decimal,  _
                    ByVal Deposito_T2 As Decimal,  _
                    ByVal Deposito_T3 As Decimal,  _
                    ByVal Deposito_T4 As Decimal,  _
                    ByVal Deposito_T5 As Decimal,  _
                    ByVal Total_Efectivo_T1 As Decimal,  _
                    ByVal Total_Efectivo_T2 As Decimal,  _
                    ByVal Total_Efectivo_T3 As Decimal,  _
                    ByVal Total_Efectivo_T4 As Decimal,  _
                    ByVal Total_Efectivo_T5 As Decimal,  _
                    ByVal Fecha_Ult_Actualizacion As Date,  _
                    ByVal Hora_Ult_Actualizacion As Date,  _
                    ByVal Estado_Caja As Decimal,  _
                    ByVal Estado_T1 As Decimal,  _
                    ByVal Estado_T2 As Decimal,  _
                    ByVal Estado_T3 As Decimal,  _
                    ByVal Estado_T4 As Decimal,  _
                    ByVal Estado_T5 As Decimal,  _
                    ByVal Turno_Activo As Decimal,  _
                    ByVal Fecha_Apertura_Caja As Date,  _
                    ByVal Fecha_Apertura_T1 As Date,  _
                    ByVal Fecha_Apertura_T2 As Date,  _
                    ByVal Fecha_Apertura_T3 As Date,  _
                    ByVal Fecha_Apertura_T4 As Date,  _
                    ByVal Fecha_Apertura_T5 As Date,  _
                    ByVal Fecha_Cierre_Caja As Date,  _
                    ByVal Fecha_Cierre_T1 As Date,  _
                    ByVal Fecha_Cierre_T2 As Date,  _
                    ByVal Fecha_Cierre_T3 As Date,  _
                    ByVal Fecha_Cierre_T4 As Date,  _
                    ByVal Fecha_Cierre_T5 As Date,  _
                    ByVal Empleado_Cierre_Caja As Decimal,  _
                    ByVal Empleado_Cierre_T1 As Decimal,  _
                    ByVal Empleado_Cierre_T2 As Decimal,  _
                    ByVal Empleado_Cierre_T3 As Decimal,  _
                    ByVal Empleado_Cierre_T4 As Decimal,  _
                    ByVal Empleado_Cierre_T5 As Decimal,  _
                    ByVal ActualizadoBI As Boolean,  _
                    ByVal ActualizadoGstock As Boolean,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Total_Entradas As Decimal,  _
                    ByVal Original_Total_Salidas As Decimal,  _
                    ByVal Original_Total_Caja As Decimal,  _
                    ByVal Original_Deposito_Continuo As Decimal,  _
                    ByVal Original_Deposito_T1 As Decimal,  _
                    ByVal Original_Deposito_T2 As Decimal,  _
                    ByVal Original_Deposito_T3 As Decimal,  _
                    ByVal Original_Deposito_T4 As Decimal,  _
                    ByVal Original_Deposito_T5 As Decimal,  _
                    ByVal Original_Total_Efectivo_T1 As Decimal,  _
                    ByVal Original_Total_Efectivo_T2 As Decimal,  _
                    ByVal Original_Total_Efectivo_T3 As Decimal,  _
                    ByVal Original_Total_Efectivo_T4 As Decimal,  _
                    ByVal Original_Total_Efectivo_T5 As Decimal,  _
                    ByVal Original_Fecha_Ult_Actualizacion As Date,  _
                    ByVal Original_Hora_Ult_Actualizacion As Date,  _
                    ByVal Original_Estado_Caja As Decimal,  _
                    ByVal Original_Estado_T1 As Decimal,  _
                    ByVal Original_Estado_T2 As Decimal,  _
                    ByVal Original_Estado_T3 As Decimal,  _
                    ByVal Original_Estado_T4 As Decimal,  _
                    ByVal Original_Estado_T5 As Decimal,  _
                    ByVal Original_Turno_Activo As Decimal,  _
                    ByVal Original_Fecha_Apertura_Caja As Date,  _
                    ByVal Original_Fecha_Apertura_T1 As Date,  _
                    ByVal Original_Fecha_Apertura_T2 As Date,  _
                    ByVal Original_Fecha_Apertura_T3 As Date,  _
                    ByVal Original_Fecha_Apertura_T4 As Date,  _
                    ByVal Original_Fecha_Apertura_T5 As Date,  _
                    ByVal Original_Fecha_Cierre_Caja As Date,  _
                    ByVal Original_Fecha_Cierre_T1 As Date,  _
                    ByVal Original_Fecha_Cierre_T2 As Date,  _
                    ByVal Original_Fecha_Cierre_T3 As Date,  _
                    ByVal Original_Fecha_Cierre_T4 As Date,  _
                    ByVal Original_Fecha_Cierre_T5 As Date,  _
                    ByVal Original_Empleado_Cierre_Caja As Decimal,  _
                    ByVal Original_Empleado_Cierre_T1 As Decimal,  _
                    ByVal Original_Empleado_Cierre_T2 As Decimal,  _
                    ByVal Original_Empleado_Cierre_T3 As Decimal,  _
                    ByVal Original_Empleado_Cierre_T4 As Decimal,  _
                    ByVal Original_Empleado_Cierre_T5 As Decimal,  _
                    ByVal Original_ActualizadoBI As Boolean,  _
                    ByVal Original_ActualizadoGstock As Boolean) As Integer
            Return Me.Update(Original_Terminal, Original_Fecha, Total_Entradas, Total_Salidas, Total_Caja, Deposito_Continuo, Deposito_T1, Deposito_T2, Deposito_T3, Deposito_T4, Deposito_T5, Total_Efectivo_T1, Total_Efectivo_T2, Total_Efectivo_T3, Total_Efectivo_T4, Total_Efectivo_T5, Fecha_Ult_Actualizacion, Hora_Ult_Actualizacion, Estado_Caja, Estado_T1, Estado_T2, Estado_T3, Estado_T4, Estado_T5, Turno_Activo, Fecha_Apertura_Caja, Fecha_Apertura_T1, Fecha_Apertura_T2, Fecha_Apertura_T3, Fecha_Apertura_T4, Fecha_Apertura_T5, Fecha_Cierre_Caja, Fecha_Cierre_T1, Fecha_Cierre_T2, Fecha_Cierre_T3, Fecha_Cierre_T4, Fecha_Cierre_T5, Empleado_Cierre_Caja, Empleado_Cierre_T1, Empleado_Cierre_T2, Empleado_Cierre_T3, Empleado_Cierre_T4, Empleado_Cierre_T5, ActualizadoBI, ActualizadoGstock, Original_Terminal, Original_Fecha, Original_Total_Entradas, Original_Total_Salidas, Original_Total_Caja, Original_Deposito_Continuo, Original_Deposito_T1, Original_Deposito_T2, Original_Deposito_T3, Original_Deposito_T4, Original_Deposito_T5, Original_Total_Efectivo_T1, Original_Total_Efectivo_T2, Original_Total_Efectivo_T3, Original_Total_Efectivo_T4, Original_Total_Efectivo_T5, Original_Fecha_Ult_Actualizacion, Original_Hora_Ult_Actualizacion, Original_Estado_Caja, Original_Estado_T1, Original_Estado_T2, Original_Estado_T3, Original_Estado_T4, Original_Estado_T5, Original_Turno_Activo, Original_Fecha_Apertura_Caja, Original_Fecha_Apertura_T1, Original_Fecha_Apertura_T2, Original_Fecha_Apertura_T3, Original_Fecha_Apertura_T4, Original_Fecha_Apertura_T5, Original_Fecha_Cierre_Caja, Original_Fecha_Cierre_T1, Original_Fecha_Cierre_T2, Original_Fecha_Cierre_T3, Original_Fecha_Cierre_T4, Original_Fecha_Cierre_T5, Original_Empleado_Cierre_Caja, Original_Empleado_Cierre_T1, Original_Empleado_Cierre_T2, Original_Empleado_Cierre_T3, Original_Empleado_Cierre_T4, Original_Empleado_Cierre_T5, Original_ActualizadoBI, Original_ActualizadoGstock)
        End Function
    End Class
    
End Namespace
