Option Strict Off
Option Explicit On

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
    Public Class Caja_LineasTableAdapter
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
            tableMapping.DataSetTable = "Caja_Lineas"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Turno", "Turno")
            tableMapping.ColumnMappings.Add("FormaPago", "FormaPago")
            tableMapping.ColumnMappings.Add("Desc_FormaPago", "Desc_FormaPago")
            tableMapping.ColumnMappings.Add("Num_Concepto", "Num_Concepto")
            tableMapping.ColumnMappings.Add("Concepto", "Concepto")
            tableMapping.ColumnMappings.Add("Entrada_Salida", "Entrada_Salida")
            tableMapping.ColumnMappings.Add("Importe_Entrada", "Importe_Entrada")
            tableMapping.ColumnMappings.Add("Importe_Salida", "Importe_Salida")
            tableMapping.ColumnMappings.Add("Desglose", "Desglose")
            tableMapping.ColumnMappings.Add("Num_Impresiones", "Num_Impresiones")
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("CRC", "CRC")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Caja_Lineas] WHERE (([Terminal] = @Original_Terminal) AND ([Fecha] "& _ 
                "= @Original_Fecha) AND ([Linea] = @Original_Linea) AND ([Turno] = @Original_Turn"& _ 
                "o) AND ([FormaPago] = @Original_FormaPago) AND ([Desc_FormaPago] = @Original_Des"& _ 
                "c_FormaPago) AND ([Num_Concepto] = @Original_Num_Concepto) AND ([Concepto] = @Or"& _ 
                "iginal_Concepto) AND ([Entrada_Salida] = @Original_Entrada_Salida) AND ([Importe"& _ 
                "_Entrada] = @Original_Importe_Entrada) AND ([Importe_Salida] = @Original_Importe"& _ 
                "_Salida) AND ([Desglose] = @Original_Desglose) AND ([Num_Impresiones] = @Origina"& _ 
                "l_Num_Impresiones) AND ([Empleado] = @Original_Empleado) AND ([CRC] = @Original_"& _ 
                "CRC))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_FormaPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_FormaPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Concepto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Concepto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrada_Salida", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Entrada_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Entrada", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Salida", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desglose", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Impresiones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Impresiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CRC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CRC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Caja_Lineas] ([Terminal], [Fecha], [Linea], [Turno], [FormaPago], [D"& _ 
                "esc_FormaPago], [Num_Concepto], [Concepto], [Entrada_Salida], [Importe_Entrada],"& _ 
                " [Importe_Salida], [Desglose], [Num_Impresiones], [Empleado], [CRC]) VALUES (@Te"& _ 
                "rminal, @Fecha, @Linea, @Turno, @FormaPago, @Desc_FormaPago, @Num_Concepto, @Con"& _ 
                "cepto, @Entrada_Salida, @Importe_Entrada, @Importe_Salida, @Desglose, @Num_Impres"& _ 
                "iones, @Empleado, @CRC);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Fecha, Linea, Turno, FormaPago, Desc_FormaPago, Num_Con"& _ 
                "cepto, Concepto, Entrada_Salida, Importe_Entrada, Importe_Salida, Desglose, Num_"& _ 
                "Impresiones, Empleado, CRC FROM Caja_Lineas WHERE (Fecha = @Fecha) AND (Linea = @"& _ 
                "Linea) AND (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_FormaPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_FormaPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Concepto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Concepto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrada_Salida", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Entrada_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Entrada", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Salida", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desglose", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Impresiones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Impresiones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CRC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Caja_Lineas] SET [Terminal] = @Terminal, [Fecha] = @Fecha, [Linea] = @Lin"& _ 
                "ea, [Turno] = @Turno, [FormaPago] = @FormaPago, [Desc_FormaPago] = @Desc_FormaP"& _ 
                "ago, [Num_Concepto] = @Num_Concepto, [Concepto] = @Concepto, [Entrada_Salida] = "& _ 
                "@Entrada_Salida, [Importe_Entrada] = @Importe_Entrada, [Importe_Salida] = @Impor"& _ 
                "te_Salida, [Desglose] = @Desglose, [Num_Impresiones] = @Num_Impresiones, [Emplead"& _ 
                "o] = @Empleado, [CRC] = @CRC WHERE (([Terminal] = @Original_Terminal) AND ([Fech"& _ 
                "a] = @Original_Fecha) AND ([Linea] = @Original_Linea) AND ([Turno] = @Original_T"& _ 
                "urno) AND ([FormaPago] = @Original_FormaPago) AND ([Desc_FormaPago] = @Original_"& _ 
                "Desc_FormaPago) AND ([Num_Concepto] = @Original_Num_Concepto) AND ([Concepto] = "& _ 
                "@Original_Concepto) AND ([Entrada_Salida] = @Original_Entrada_Salida) AND ([Impo"& _ 
                "rte_Entrada] = @Original_Importe_Entrada) AND ([Importe_Salida] = @Original_Impo"& _ 
                "rte_Salida) AND ([Desglose] = @Original_Desglose) AND ([Num_Impresiones] = @Orig"& _ 
                "inal_Num_Impresiones) AND ([Empleado] = @Original_Empleado) AND ([CRC] = @Origin"& _ 
                "al_CRC));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Fecha, Linea, Turno, FormaPago, Des"& _ 
                "c_FormaPago, Num_Concepto, Concepto, Entrada_Salida, Importe_Entrada, Importe_Sa"& _ 
                "lida, Desglose, Num_Impresiones, Empleado, CRC FROM Caja_Lineas WHERE (Fecha = @"& _ 
                "Fecha) AND (Linea = @Linea) AND (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_FormaPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_FormaPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Concepto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Concepto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrada_Salida", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Entrada_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Entrada", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Salida", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desglose", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Impresiones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Impresiones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CRC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_FormaPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_FormaPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Concepto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Concepto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrada_Salida", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Entrada_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Entrada", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Salida", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desglose", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Impresiones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Impresiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CRC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CRC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Terminal, Fecha, Linea, Turno, FormaPago, Desc_FormaPago, Num_Concepto, Co"& _ 
                "ncepto, Entrada_Salida, Importe_Entrada, Importe_Salida, Desglose, Num_Impresion"& _ 
                "es, Empleado, CRC FROM Caja_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsCaja.Caja_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsCaja.Caja_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsCaja.Caja_LineasDataTable = New DsCaja.Caja_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsCaja.Caja_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsCaja) As Integer
            Return Me.Adapter.Update(dataSet, "Caja_Lineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_FormaPago As Decimal, ByVal Original_Desc_FormaPago As String, ByVal Original_Num_Concepto As Decimal, ByVal Original_Concepto As String, ByVal Original_Entrada_Salida As Decimal, ByVal Original_Importe_Entrada As Decimal, ByVal Original_Importe_Salida As Decimal, ByVal Original_Desglose As Boolean, ByVal Original_Num_Impresiones As Decimal, ByVal Original_Empleado As Decimal, ByVal Original_CRC As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Turno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_FormaPago,Decimal)
            If (Original_Desc_FormaPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_FormaPago")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Desc_FormaPago,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Num_Concepto,Decimal)
            If (Original_Concepto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Concepto,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Entrada_Salida,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Importe_Entrada,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Importe_Salida,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Desglose,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Num_Impresiones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_CRC,Integer)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal FormaPago As Decimal, ByVal Desc_FormaPago As String, ByVal Num_Concepto As Decimal, ByVal Concepto As String, ByVal Entrada_Salida As Decimal, ByVal Importe_Entrada As Decimal, ByVal Importe_Salida As Decimal, ByVal Desglose As Boolean, ByVal Num_Impresiones As Decimal, ByVal Empleado As Decimal, ByVal CRC As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Turno,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(FormaPago,Decimal)
            If (Desc_FormaPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_FormaPago")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Desc_FormaPago,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Num_Concepto,Decimal)
            If (Concepto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Concepto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Entrada_Salida,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Importe_Entrada,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Importe_Salida,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Desglose,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Num_Impresiones,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(CRC,Integer)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal FormaPago As Decimal, ByVal Desc_FormaPago As String, ByVal Num_Concepto As Decimal, ByVal Concepto As String, ByVal Entrada_Salida As Decimal, ByVal Importe_Entrada As Decimal, ByVal Importe_Salida As Decimal, ByVal Desglose As Boolean, ByVal Num_Impresiones As Decimal, ByVal Empleado As Decimal, ByVal CRC As Integer, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_FormaPago As Decimal, ByVal Original_Desc_FormaPago As String, ByVal Original_Num_Concepto As Decimal, ByVal Original_Concepto As String, ByVal Original_Entrada_Salida As Decimal, ByVal Original_Importe_Entrada As Decimal, ByVal Original_Importe_Salida As Decimal, ByVal Original_Desglose As Boolean, ByVal Original_Num_Impresiones As Decimal, ByVal Original_Empleado As Decimal, ByVal Original_CRC As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FormaPago,Decimal)
            If (Desc_FormaPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_FormaPago")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Desc_FormaPago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Num_Concepto,Decimal)
            If (Concepto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Concepto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Entrada_Salida,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Importe_Entrada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Importe_Salida,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Desglose,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Num_Impresiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CRC,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_FormaPago,Decimal)
            If (Original_Desc_FormaPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_FormaPago")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Desc_FormaPago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Num_Concepto,Decimal)
            If (Original_Concepto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Concepto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Entrada_Salida,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Importe_Entrada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Importe_Salida,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Desglose,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Num_Impresiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_CRC,Integer)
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
        Public Overloads Overridable Function Update(ByVal Turno As Decimal, ByVal FormaPago As Decimal, ByVal Desc_FormaPago As String, ByVal Num_Concepto As Decimal, ByVal Concepto As String, ByVal Entrada_Salida As Decimal, ByVal Importe_Entrada As Decimal, ByVal Importe_Salida As Decimal, ByVal Desglose As Boolean, ByVal Num_Impresiones As Decimal, ByVal Empleado As Decimal, ByVal CRC As Integer, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_FormaPago As Decimal, ByVal Original_Desc_FormaPago As String, ByVal Original_Num_Concepto As Decimal, ByVal Original_Concepto As String, ByVal Original_Entrada_Salida As Decimal, ByVal Original_Importe_Entrada As Decimal, ByVal Original_Importe_Salida As Decimal, ByVal Original_Desglose As Boolean, ByVal Original_Num_Impresiones As Decimal, ByVal Original_Empleado As Decimal, ByVal Original_CRC As Integer) As Integer
            Return Me.Update(Original_Terminal, Original_Fecha, Original_Linea, Turno, FormaPago, Desc_FormaPago, Num_Concepto, Concepto, Entrada_Salida, Importe_Entrada, Importe_Salida, Desglose, Num_Impresiones, Empleado, CRC, Original_Terminal, Original_Fecha, Original_Linea, Original_Turno, Original_FormaPago, Original_Desc_FormaPago, Original_Num_Concepto, Original_Concepto, Original_Entrada_Salida, Original_Importe_Entrada, Original_Importe_Salida, Original_Desglose, Original_Num_Impresiones, Original_Empleado, Original_CRC)
        End Function
    End Class
    
End Namespace
