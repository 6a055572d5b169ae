Namespace DsPedidosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Pedidos_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "Pedidos_Cabecera"
            tableMapping.ColumnMappings.Add("Serie_Pedido", "Serie_Pedido")
            tableMapping.ColumnMappings.Add("Cod_Pedido", "Cod_Pedido")
            tableMapping.ColumnMappings.Add("Cod_Proveedor", "Cod_Proveedor")
            tableMapping.ColumnMappings.Add("Fecha_Pedido", "Fecha_Pedido")
            tableMapping.ColumnMappings.Add("Fecha_Entrega", "Fecha_Entrega")
            tableMapping.ColumnMappings.Add("Cod_Pedido_Proveedor", "Cod_Pedido_Proveedor")
            tableMapping.ColumnMappings.Add("Servido", "Servido")
            tableMapping.ColumnMappings.Add("Plazo_Entrega", "Plazo_Entrega")
            tableMapping.ColumnMappings.Add("Lugar_Entrega", "Lugar_Entrega")
            tableMapping.ColumnMappings.Add("Solicitado_Por", "Solicitado_Por")
            tableMapping.ColumnMappings.Add("A_la_atencion_de", "A_la_atencion_de")
            tableMapping.ColumnMappings.Add("Cod_IVA_1", "Cod_IVA_1")
            tableMapping.ColumnMappings.Add("Por_IVA_1", "Por_IVA_1")
            tableMapping.ColumnMappings.Add("Por_RE_1", "Por_RE_1")
            tableMapping.ColumnMappings.Add("Total_Base_1", "Total_Base_1")
            tableMapping.ColumnMappings.Add("Total_IVA_1", "Total_IVA_1")
            tableMapping.ColumnMappings.Add("Total_RE_1", "Total_RE_1")
            tableMapping.ColumnMappings.Add("Cod_IVA_2", "Cod_IVA_2")
            tableMapping.ColumnMappings.Add("Por_IVA_2", "Por_IVA_2")
            tableMapping.ColumnMappings.Add("Por_RE_2", "Por_RE_2")
            tableMapping.ColumnMappings.Add("Total_Base_2", "Total_Base_2")
            tableMapping.ColumnMappings.Add("Total_IVA_2", "Total_IVA_2")
            tableMapping.ColumnMappings.Add("Total_RE_2", "Total_RE_2")
            tableMapping.ColumnMappings.Add("Cod_IVA_3", "Cod_IVA_3")
            tableMapping.ColumnMappings.Add("Por_IVA_3", "Por_IVA_3")
            tableMapping.ColumnMappings.Add("Por_RE_3", "Por_RE_3")
            tableMapping.ColumnMappings.Add("Total_Base_3", "Total_Base_3")
            tableMapping.ColumnMappings.Add("Total_IVA_3", "Total_IVA_3")
            tableMapping.ColumnMappings.Add("Total_RE_3", "Total_RE_3")
            tableMapping.ColumnMappings.Add("Cod_IVA_4", "Cod_IVA_4")
            tableMapping.ColumnMappings.Add("Por_IVA_4", "Por_IVA_4")
            tableMapping.ColumnMappings.Add("Por_RE_4", "Por_RE_4")
            tableMapping.ColumnMappings.Add("Total_Base_4", "Total_Base_4")
            tableMapping.ColumnMappings.Add("Total_IVA_4", "Total_IVA_4")
            tableMapping.ColumnMappings.Add("Total_RE_4", "Total_RE_4")
            tableMapping.ColumnMappings.Add("Cod_IVA_5", "Cod_IVA_5")
            tableMapping.ColumnMappings.Add("Por_IVA_5", "Por_IVA_5")
            tableMapping.ColumnMappings.Add("Por_RE_5", "Por_RE_5")
            tableMapping.ColumnMappings.Add("Total_Base_5", "Total_Base_5")
            tableMapping.ColumnMappings.Add("Total_IVA_5", "Total_IVA_5")
            tableMapping.ColumnMappings.Add("Total_RE_5", "Total_RE_5")
            tableMapping.ColumnMappings.Add("Total_Base", "Total_Base")
            tableMapping.ColumnMappings.Add("Total_IVA", "Total_IVA")
            tableMapping.ColumnMappings.Add("Total_RE", "Total_RE")
            tableMapping.ColumnMappings.Add("Total_Pedido", "Total_Pedido")
            tableMapping.ColumnMappings.Add("Total_Servido", "Total_Servido")
            tableMapping.ColumnMappings.Add("Total_Pendiente", "Total_Pendiente")
            tableMapping.ColumnMappings.Add("Trasp_Comunicaciones", "Trasp_Comunicaciones")
            tableMapping.ColumnMappings.Add("Fecha_Trasp_Comunic", "Fecha_Trasp_Comunic")
            tableMapping.ColumnMappings.Add("Tiene_RE", "Tiene_RE")
            tableMapping.ColumnMappings.Add("Pedido_Validado", "Pedido_Validado")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Pedidos_Cabecera] WHERE (([Serie_Pedido] = @Original_Serie_Pe"& _ 
                "dido) AND ([Cod_Pedido] = @Original_Cod_Pedido) AND ([Cod_Proveedor] = @Origina"& _ 
                "l_Cod_Proveedor) AND ([Fecha_Pedido] = @Original_Fecha_Pedido) AND ([Fecha_Entre"& _ 
                "ga] = @Original_Fecha_Entrega) AND ([Cod_Pedido_Proveedor] = @Original_Cod_Pedido"& _ 
                "_Proveedor) AND ([Servido] = @Original_Servido) AND ([Plazo_Entrega] = @Original"& _ 
                "_Plazo_Entrega) AND ([Lugar_Entrega] = @Original_Lugar_Entrega) AND ([Solicitado"& _ 
                "_Por] = @Original_Solicitado_Por) AND ([A_la_atencion_de] = @Original_A_la_atenci"& _ 
                "on_de) AND ([Cod_IVA_1] = @Original_Cod_IVA_1) AND ([Por_IVA_1] = @Original_Por_"& _ 
                "IVA_1) AND ([Por_RE_1] = @Original_Por_RE_1) AND ([Total_Base_1] = @Original_Tota"& _ 
                "l_Base_1) AND ([Total_IVA_1] = @Original_Total_IVA_1) AND ([Total_RE_1] = @Origin"& _ 
                "al_Total_RE_1) AND ([Cod_IVA_2] = @Original_Cod_IVA_2) AND ([Por_IVA_2] = @Origi"& _ 
                "nal_Por_IVA_2) AND ([Por_RE_2] = @Original_Por_RE_2) AND ([Total_Base_2] = @Origi"& _ 
                "nal_Total_Base_2) AND ([Total_IVA_2] = @Original_Total_IVA_2) AND ([Total_RE_2] "& _ 
                "= @Original_Total_RE_2) AND ([Cod_IVA_3] = @Original_Cod_IVA_3) AND ([Por_IVA_3]"& _ 
                " = @Original_Por_IVA_3) AND ([Por_RE_3] = @Original_Por_RE_3) AND ([Total_Base_3"& _ 
                "] = @Original_Total_Base_3) AND ([Total_IVA_3] = @Original_Total_IVA_3) AND ([Tot"& _ 
                "al_RE_3] = @Original_Total_RE_3) AND ([Cod_IVA_4] = @Original_Cod_IVA_4) AND ([Po"& _ 
                "r_IVA_4] = @Original_Por_IVA_4) AND ([Por_RE_4] = @Original_Por_RE_4) AND ([Total"& _ 
                "_Base_4] = @Original_Total_Base_4) AND ([Total_IVA_4] = @Original_Total_IVA_4) AN"& _ 
                "D ([Total_RE_4] = @Original_Total_RE_4) AND ([Cod_IVA_5] = @Original_Cod_IVA_5) "& _ 
                "AND ([Por_IVA_5] = @Original_Por_IVA_5) AND ([Por_RE_5] = @Original_Por_RE_5) AN"& _ 
                "D ([Total_Base_5] = @Original_Total_Base_5) AND ([Total_IVA_5] = @Original_Total"& _ 
                "_IVA_5) AND ([Total_RE_5] = @Original_Total_RE_5) AND ([Total_Base] = @Original_T"& _ 
                "otal_Base) AND ([Total_IVA] = @Original_Total_IVA) AND ([Total_RE] = @Original_T"& _ 
                "otal_RE) AND ([Total_Pedido] = @Original_Total_Pedido) AND ([Total_Servido] = @Or"& _ 
                "iginal_Total_Servido) AND ([Total_Pendiente] = @Original_Total_Pendiente) AND (["& _ 
                "Trasp_Comunicaciones] = @Original_Trasp_Comunicaciones) AND ([Fecha_Trasp_Comunic"& _ 
                "] = @Original_Fecha_Trasp_Comunic) AND ([Tiene_RE] = @Original_Tiene_RE) AND ([Pe"& _ 
                "dido_Validado] = @Original_Pedido_Validado))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Pedido", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Pedido_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Pedido_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Servido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plazo_Entrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plazo_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lugar_Entrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Solicitado_Por", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Solicitado_Por", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_A_la_atencion_de", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "A_la_atencion_de", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Servido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pendiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Trasp_Comunic", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunic", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiene_RE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiene_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedido_Validado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_Validado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Pedidos_Cabecera] ([Serie_Pedido], [Cod_Pedido], [Cod_Provee"& _ 
                "dor], [Fecha_Pedido], [Fecha_Entrega], [Cod_Pedido_Proveedor], [Servido], [Plazo"& _ 
                "_Entrega], [Lugar_Entrega], [Solicitado_Por], [A_la_atencion_de], [Cod_IVA_1], ["& _ 
                "Por_IVA_1], [Por_RE_1], [Total_Base_1], [Total_IVA_1], [Total_RE_1], [Cod_IVA_2]"& _ 
                ", [Por_IVA_2], [Por_RE_2], [Total_Base_2], [Total_IVA_2], [Total_RE_2], [Cod_IVA"& _ 
                "_3], [Por_IVA_3], [Por_RE_3], [Total_Base_3], [Total_IVA_3], [Total_RE_3], [Cod_"& _ 
                "IVA_4], [Por_IVA_4], [Por_RE_4], [Total_Base_4], [Total_IVA_4], [Total_RE_4], [Co"& _ 
                "d_IVA_5], [Por_IVA_5], [Por_RE_5], [Total_Base_5], [Total_IVA_5], [Total_RE_5], ["& _ 
                "Total_Base], [Total_IVA], [Total_RE], [Total_Pedido], [Total_Servido], [Total_Pe"& _ 
                "ndiente], [Trasp_Comunicaciones], [Fecha_Trasp_Comunic], [Tiene_RE], [Pedido_Val"& _ 
                "idado]) VALUES (@Serie_Pedido, @Cod_Pedido, @Cod_Proveedor, @Fecha_Pedido, @Fech"& _ 
                "a_Entrega, @Cod_Pedido_Proveedor, @Servido, @Plazo_Entrega, @Lugar_Entrega, @Sol"& _ 
                "icitado_Por, @A_la_atencion_de, @Cod_IVA_1, @Por_IVA_1, @Por_RE_1, @Total_Base_1"& _ 
                ", @Total_IVA_1, @Total_RE_1, @Cod_IVA_2, @Por_IVA_2, @Por_RE_2, @Total_Base_2, @T"& _ 
                "otal_IVA_2, @Total_RE_2, @Cod_IVA_3, @Por_IVA_3, @Por_RE_3, @Total_Base_3, @Total"& _ 
                "_IVA_3, @Total_RE_3, @Cod_IVA_4, @Por_IVA_4, @Por_RE_4, @Total_Base_4, @Total_IVA"& _ 
                "_4, @Total_RE_4, @Cod_IVA_5, @Por_IVA_5, @Por_RE_5, @Total_Base_5, @Total_IVA_5, "& _ 
                "@Total_RE_5, @Total_Base, @Total_IVA, @Total_RE, @Total_Pedido, @Total_Servido, @"& _ 
                "Total_Pendiente, @Trasp_Comunicaciones, @Fecha_Trasp_Comunic, @Tiene_RE, @Pedido"& _ 
                "_Validado);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie_Pedido, Cod_Pedido"& _ 
                ", Cod_Proveedor, Fecha_Pedido, Fecha_Entrega, Cod_Pedido_Proveedor, Servido, Pla"& _ 
                "zo_Entrega, Lugar_Entrega, Solicitado_Por, A_la_atencion_de, Cod_IVA_1, Por_IVA_"& _ 
                "1, Por_RE_1, Total_Base_1, Total_IVA_1, Total_RE_1, Cod_IVA_2, Por_IVA_2, Por_RE"& _ 
                "_2, Total_Base_2, Total_IVA_2, Total_RE_2, Cod_IVA_3, Por_IVA_3, Por_RE_3, Total"& _ 
                "_Base_3, Total_IVA_3, Total_RE_3, Cod_IVA_4, Por_IVA_4, Por_RE_4, Total_Base_4, "& _ 
                "Total_IVA_4, Total_RE_4, Cod_IVA_5, Por_IVA_5, Por_RE_5, Total_Base_5, Total_IVA_"& _ 
                "5, Total_RE_5, Total_Base, Total_IVA, Total_RE, Total_Pedido, Total_Servido, Tot"& _ 
                "al_Pendiente, Trasp_Comunicaciones, Fecha_Trasp_Comunic, Tiene_RE, Pedido_Validad"& _ 
                "o FROM Pedidos_Cabecera WHERE (Cod_Pedido = @Cod_Pedido) AND (Serie_Pedido = @Se"& _ 
                "rie_Pedido)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Pedido", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Pedido_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Pedido_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Servido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plazo_Entrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plazo_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lugar_Entrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Solicitado_Por", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Solicitado_Por", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@A_la_atencion_de", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "A_la_atencion_de", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Servido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pendiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Trasp_Comunic", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunic", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiene_RE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiene_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedido_Validado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_Validado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Pedidos_Cabecera] SET [Serie_Pedido] = @Serie_Pedido, [Cod_Pedido]"& _ 
                " = @Cod_Pedido, [Cod_Proveedor] = @Cod_Proveedor, [Fecha_Pedido] = @Fecha_Pedido"& _ 
                ", [Fecha_Entrega] = @Fecha_Entrega, [Cod_Pedido_Proveedor] = @Cod_Pedido_Proveedo"& _ 
                "r, [Servido] = @Servido, [Plazo_Entrega] = @Plazo_Entrega, [Lugar_Entrega] = @Lu"& _ 
                "gar_Entrega, [Solicitado_Por] = @Solicitado_Por, [A_la_atencion_de] = @A_la_aten"& _ 
                "cion_de, [Cod_IVA_1] = @Cod_IVA_1, [Por_IVA_1] = @Por_IVA_1, [Por_RE_1] = @Por_RE"& _ 
                "_1, [Total_Base_1] = @Total_Base_1, [Total_IVA_1] = @Total_IVA_1, [Total_RE_1] = "& _ 
                "@Total_RE_1, [Cod_IVA_2] = @Cod_IVA_2, [Por_IVA_2] = @Por_IVA_2, [Por_RE_2] = @Po"& _ 
                "r_RE_2, [Total_Base_2] = @Total_Base_2, [Total_IVA_2] = @Total_IVA_2, [Total_RE_2"& _ 
                "] = @Total_RE_2, [Cod_IVA_3] = @Cod_IVA_3, [Por_IVA_3] = @Por_IVA_3, [Por_RE_3] ="& _ 
                " @Por_RE_3, [Total_Base_3] = @Total_Base_3, [Total_IVA_3] = @Total_IVA_3, [Total_"& _ 
                "RE_3] = @Total_RE_3, [Cod_IVA_4] = @Cod_IVA_4, [Por_IVA_4] = @Por_IVA_4, [Por_RE_"& _ 
                "4] = @Por_RE_4, [Total_Base_4] = @Total_Base_4, [Total_IVA_4] = @Total_IVA_4, [T"& _ 
                "otal_RE_4] = @Total_RE_4, [Cod_IVA_5] = @Cod_IVA_5, [Por_IVA_5] = @Por_IVA_5, [Po"& _ 
                "r_RE_5] = @Por_RE_5, [Total_Base_5] = @Total_Base_5, [Total_IVA_5] = @Total_IVA_5"& _ 
                ", [Total_RE_5] = @Total_RE_5, [Total_Base] = @Total_Base, [Total_IVA] = @Total_IV"& _ 
                "A, [Total_RE] = @Total_RE, [Total_Pedido] = @Total_Pedido, [Total_Servido] = @Tot"& _ 
                "al_Servido, [Total_Pendiente] = @Total_Pendiente, [Trasp_Comunicaciones] = @Trasp"& _ 
                "_Comunicaciones, [Fecha_Trasp_Comunic] = @Fecha_Trasp_Comunic, [Tiene_RE] = @Tien"& _ 
                "e_RE, [Pedido_Validado] = @Pedido_Validado WHERE (([Serie_Pedido] = @Original_Ser"& _ 
                "ie_Pedido) AND ([Cod_Pedido] = @Original_Cod_Pedido) AND ([Cod_Proveedor] = @Orig"& _ 
                "inal_Cod_Proveedor) AND ([Fecha_Pedido] = @Original_Fecha_Pedido) AND ([Fecha_Ent"& _ 
                "rega] = @Original_Fecha_Entrega) AND ([Cod_Pedido_Proveedor] = @Original_Cod_Pedi"& _ 
                "do_Proveedor) AND ([Servido] = @Original_Servido) AND ([Plazo_Entrega] = @Origina"& _ 
                "l_Plazo_Entrega) AND ([Lugar_Entrega] = @Original_Lugar_Entrega) AND ([Solicitado"& _ 
                "_Por] = @Original_Solicitado_Por) AND ([A_la_atencion_de] = @Original_A_la_atenci"& _ 
                "on_de) AND ([Cod_IVA_1] = @Original_Cod_IVA_1) AND ([Por_IVA_1] = @Original_Por_"& _ 
                "IVA_1) AND ([Por_RE_1] = @Original_Por_RE_1) AND ([Total_Base_1] = @Original_Tota"& _ 
                "l_Base_1) AND ([Total_IVA_1] = @Original_Total_IVA_1) AND ([Total_RE_1] = @Origin"& _ 
                "al_Total_RE_1) AND ([Cod_IVA_2] = @Original_Cod_IVA_2) AND ([Por_IVA_2] = @Origi"& _ 
                "nal_Por_IVA_2) AND ([Por_RE_2] = @Original_Por_RE_2) AND ([Total_Base_2] = @Origi"& _ 
                "nal_Total_Base_2) AND ([Total_IVA_2] = @Original_Total_IVA_2) AND ([Total_RE_2] "& _ 
                "= @Original_Total_RE_2) AND ([Cod_IVA_3] = @Original_Cod_IVA_3) AND ([Por_IVA_3]"& _ 
                " = @Original_Por_IVA_3) AND ([Por_RE_3] = @Original_Por_RE_3) AND ([Total_Base_3"& _ 
                "] = @Original_Total_Base_3) AND ([Total_IVA_3] = @Original_Total_IVA_3) AND ([Tot"& _ 
                "al_RE_3] = @Original_Total_RE_3) AND ([Cod_IVA_4] = @Original_Cod_IVA_4) AND ([Po"& _ 
                "r_IVA_4] = @Original_Por_IVA_4) AND ([Por_RE_4] = @Original_Por_RE_4) AND ([Total"& _ 
                "_Base_4] = @Original_Total_Base_4) AND ([Total_IVA_4] = @Original_Total_IVA_4) AN"& _ 
                "D ([Total_RE_4] = @Original_Total_RE_4) AND ([Cod_IVA_5] = @Original_Cod_IVA_5) "& _ 
                "AND ([Por_IVA_5] = @Original_Por_IVA_5) AND ([Por_RE_5] = @Original_Por_RE_5) AN"& _ 
                "D ([Total_Base_5] = @Original_Total_Base_5) AND ([Total_IVA_5] = @Original_Total"& _ 
                "_IVA_5) AND ([Total_RE_5] = @Original_Total_RE_5) AND ([Total_Base] = @Original_T"& _ 
                "otal_Base) AND ([Total_IVA] = @Original_Total_IVA) AND ([Total_RE] = @Original_T"& _ 
                "otal_RE) AND ([Total_Pedido] = @Original_Total_Pedido) AND ([Total_Servido] = @Or"& _ 
                "iginal_Total_Servido) AND ([Total_Pendiente] = @Original_Total_Pendiente) AND (["& _ 
                "Trasp_Comunicaciones] = @Original_Trasp_Comunicaciones) AND ([Fecha_Trasp_Comunic"& _ 
                "] = @Original_Fecha_Trasp_Comunic) AND ([Tiene_RE] = @Original_Tiene_RE) AND ([Pe"& _ 
                "dido_Validado] = @Original_Pedido_Validado));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELEC"& _ 
                "T Serie_Pedido, Cod_Pedido, Cod_Proveedor, Fecha_Pedido, Fecha_Entrega, Cod_Pedi"& _ 
                "do_Proveedor, Servido, Plazo_Entrega, Lugar_Entrega, Solicitado_Por, A_la_atenci"& _ 
                "on_de, Cod_IVA_1, Por_IVA_1, Por_RE_1, Total_Base_1, Total_IVA_1, Total_RE_1, Cod"& _ 
                "_IVA_2, Por_IVA_2, Por_RE_2, Total_Base_2, Total_IVA_2, Total_RE_2, Cod_IVA_3, Po"& _ 
                "r_IVA_3, Por_RE_3, Total_Base_3, Total_IVA_3, Total_RE_3, Cod_IVA_4, Por_IVA_4, P"& _ 
                "or_RE_4, Total_Base_4, Total_IVA_4, Total_RE_4, Cod_IVA_5, Por_IVA_5, Por_RE_5, T"& _ 
                "otal_Base_5, Total_IVA_5, Total_RE_5, Total_Base, Total_IVA, Total_RE, Total_Pedi"& _ 
                "do, Total_Servido, Total_Pendiente, Trasp_Comunicaciones, Fecha_Trasp_Comunic, Ti"& _ 
                "ene_RE, Pedido_Validado FROM Pedidos_Cabecera WHERE (Cod_Pedido = @Cod_Pedido) AN"& _ 
                "D (Serie_Pedido = @Serie_Pedido)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Pedido", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Pedido_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Pedido_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Servido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Plazo_Entrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plazo_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lugar_Entrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Solicitado_Por", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Solicitado_Por", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@A_la_atencion_de", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "A_la_atencion_de", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Servido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pendiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Trasp_Comunic", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunic", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiene_RE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiene_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedido_Validado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_Validado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Pedido", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Pedido_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Pedido_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Servido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Plazo_Entrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Plazo_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lugar_Entrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Solicitado_Por", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Solicitado_Por", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_A_la_atencion_de", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "A_la_atencion_de", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Servido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Pendiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Trasp_Comunic", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunic", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiene_RE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiene_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedido_Validado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedido_Validado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_StocksConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Serie_Pedido, Cod_Pedido, Cod_Proveedor, Fecha_Pedido, Fecha_Entrega, Cod"& _ 
                "_Pedido_Proveedor, Servido, Plazo_Entrega, Lugar_Entrega, Solicitado_Por, A_la_"& _ 
                "atencion_de, Cod_IVA_1, Por_IVA_1, Por_RE_1, Total_Base_1, Total_IVA_1, Total_RE"& _ 
                "_1, Cod_IVA_2, Por_IVA_2, Por_RE_2, Total_Base_2, Total_IVA_2, Total_RE_2, Cod_I"& _ 
                "VA_3, Por_IVA_3, Por_RE_3, Total_Base_3, Total_IVA_3, Total_RE_3, Cod_IVA_4, Por"& _ 
                "_IVA_4, Por_RE_4, Total_Base_4, Total_IVA_4, Total_RE_4, Cod_IVA_5, Por_IVA_5, P"& _ 
                "or_RE_5, Total_Base_5, Total_IVA_5, Total_RE_5, Total_Base, Total_IVA, Total_RE,"& _ 
                " Total_Pedido, Total_Servido, Total_Pendiente, Trasp_Comunicaciones, Fecha_Trasp_"& _ 
                "Comunic, Tiene_RE, Pedido_Validado FROM dbo.Pedidos_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPedidos.Pedidos_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPedidos.Pedidos_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPedidos.Pedidos_CabeceraDataTable = New DsPedidos.Pedidos_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPedidos.Pedidos_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPedidos) As Integer
            Return Me.Adapter.Update(dataSet, "Pedidos_Cabecera")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie_Pedido As String, ByVal Original_Cod_Pedido As Decimal, ByVal Original_Cod_Proveedor As Decimal, ByVal Original_Fecha_Pedido As Date, ByVal Original_Fecha_Entrega As Date, ByVal Original_Cod_Pedido_Proveedor As String, ByVal Original_Servido As Decimal, ByVal Original_Plazo_Entrega As String, ByVal Original_Lugar_Entrega As String, ByVal Original_Solicitado_Por As String, ByVal Original_A_la_atencion_de As String, ByVal Original_Cod_IVA_1 As Decimal, ByVal Original_Por_IVA_1 As Decimal, ByVal Original_Por_RE_1 As Decimal, ByVal Original_Total_Base_1 As Decimal, ByVal Original_Total_IVA_1 As Decimal, ByVal Original_Total_RE_1 As Decimal, ByVal Original_Cod_IVA_2 As Decimal, ByVal Original_Por_IVA_2 As Decimal, ByVal Original_Por_RE_2 As Decimal, ByVal Original_Total_Base_2 As Decimal, ByVal Original_Total_IVA_2 As Decimal, ByVal Original_Total_RE_2 As Decimal, ByVal Original_Cod_IVA_3 As Decimal, ByVal Original_Por_IVA_3 As Decimal, ByVal Original_Por_RE_3 As Decimal, ByVal Original_Total_Base_3 As Decimal, ByVal Original_Total_IVA_3 As Decimal, ByVal Original_Total_RE_3 As Decimal, ByVal Original_Cod_IVA_4 As Decimal, ByVal Original_Por_IVA_4 As Decimal, ByVal Original_Por_RE_4 As Decimal, ByVal Original_Total_Base_4 As Decimal, ByVal Original_Total_IVA_4 As Decimal, ByVal Original_Total_RE_4 As Decimal, ByVal Original_Cod_IVA_5 As Decimal, ByVal Original_Por_IVA_5 As Decimal, ByVal Original_Por_RE_5 As Decimal, ByVal Original_Total_Base_5 As Decimal, ByVal Original_Total_IVA_5 As Decimal, ByVal Original_Total_RE_5 As Decimal, ByVal Original_Total_Base As Decimal, ByVal Original_Total_IVA As Decimal, ByVal Original_Total_RE As Decimal, ByVal Original_Total_Pedido As Decimal, ByVal Original_Total_Servido As Decimal, ByVal Original_Total_Pendiente As Decimal, ByVal Original_Trasp_Comunicaciones As Boolean, ByVal Original_Fecha_Trasp_Comunic As Date, ByVal Original_Tiene_RE As Boolean, ByVal Original_Pedido_Validado As Boolean) As Integer
            If (Original_Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Pedido")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie_Pedido,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Cod_Pedido,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Cod_Proveedor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha_Pedido,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Entrega,Date)
            If (Original_Cod_Pedido_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cod_Pedido_Proveedor")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Cod_Pedido_Proveedor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Servido,Decimal)
            If (Original_Plazo_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Plazo_Entrega")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Plazo_Entrega,String)
            End If
            If (Original_Lugar_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lugar_Entrega")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Lugar_Entrega,String)
            End If
            If (Original_Solicitado_Por Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Solicitado_Por")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Solicitado_Por,String)
            End If
            If (Original_A_la_atencion_de Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_A_la_atencion_de")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_A_la_atencion_de,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Cod_IVA_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Por_IVA_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Por_RE_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Total_Base_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Total_IVA_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Total_RE_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Cod_IVA_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Por_IVA_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Por_RE_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Total_Base_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Total_IVA_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Total_RE_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Cod_IVA_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Por_IVA_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Por_RE_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Total_Base_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Total_IVA_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Total_RE_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Cod_IVA_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Por_IVA_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Por_RE_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Total_Base_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Total_IVA_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Total_RE_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Cod_IVA_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Por_IVA_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Por_RE_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Total_Base_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Total_IVA_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Total_RE_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Total_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Total_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Total_RE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Total_Pedido,Decimal)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Total_Servido,Decimal)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Total_Pendiente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Trasp_Comunicaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Fecha_Trasp_Comunic,Date)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Tiene_RE,Boolean)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Pedido_Validado,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Serie_Pedido As String, ByVal Cod_Pedido As Decimal, ByVal Cod_Proveedor As Decimal, ByVal Fecha_Pedido As Date, ByVal Fecha_Entrega As Date, ByVal Cod_Pedido_Proveedor As String, ByVal Servido As Decimal, ByVal Plazo_Entrega As String, ByVal Lugar_Entrega As String, ByVal Solicitado_Por As String, ByVal A_la_atencion_de As String, ByVal Cod_IVA_1 As Decimal, ByVal Por_IVA_1 As Decimal, ByVal Por_RE_1 As Decimal, ByVal Total_Base_1 As Decimal, ByVal Total_IVA_1 As Decimal, ByVal Total_RE_1 As Decimal, ByVal Cod_IVA_2 As Decimal, ByVal Por_IVA_2 As Decimal, ByVal Por_RE_2 As Decimal, ByVal Total_Base_2 As Decimal, ByVal Total_IVA_2 As Decimal, ByVal Total_RE_2 As Decimal, ByVal Cod_IVA_3 As Decimal, ByVal Por_IVA_3 As Decimal, ByVal Por_RE_3 As Decimal, ByVal Total_Base_3 As Decimal, ByVal Total_IVA_3 As Decimal, ByVal Total_RE_3 As Decimal, ByVal Cod_IVA_4 As Decimal, ByVal Por_IVA_4 As Decimal, ByVal Por_RE_4 As Decimal, ByVal Total_Base_4 As Decimal, ByVal Total_IVA_4 As Decimal, ByVal Total_RE_4 As Decimal, ByVal Cod_IVA_5 As Decimal, ByVal Por_IVA_5 As Decimal, ByVal Por_RE_5 As Decimal, ByVal Total_Base_5 As Decimal, ByVal Total_IVA_5 As Decimal, ByVal Total_RE_5 As Decimal, ByVal Total_Base As Decimal, ByVal Total_IVA As Decimal, ByVal Total_RE As Decimal, ByVal Total_Pedido As Decimal, ByVal Total_Servido As Decimal, ByVal Total_Pendiente As Decimal, ByVal Trasp_Comunicaciones As Boolean, ByVal Fecha_Trasp_Comunic As Date, ByVal Tiene_RE As Boolean, ByVal Pedido_Validado As Boolean) As Integer
            If (Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Pedido")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie_Pedido,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Cod_Pedido,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Cod_Proveedor,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fecha_Pedido,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha_Entrega,Date)
            If (Cod_Pedido_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cod_Pedido_Proveedor")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Cod_Pedido_Proveedor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Servido,Decimal)
            If (Plazo_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Plazo_Entrega")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Plazo_Entrega,String)
            End If
            If (Lugar_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lugar_Entrega")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Lugar_Entrega,String)
            End If
            If (Solicitado_Por Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Solicitado_Por")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Solicitado_Por,String)
            End If
            If (A_la_atencion_de Is Nothing) Then
                Throw New Global.System.ArgumentNullException("A_la_atencion_de")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(A_la_atencion_de,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Cod_IVA_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Por_IVA_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Por_RE_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Total_Base_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Total_IVA_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Total_RE_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Cod_IVA_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Por_IVA_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Por_RE_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Total_Base_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Total_IVA_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Total_RE_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Cod_IVA_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Por_IVA_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Por_RE_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Total_Base_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Total_IVA_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Total_RE_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Cod_IVA_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Por_IVA_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Por_RE_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Total_Base_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Total_IVA_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Total_RE_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Cod_IVA_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Por_IVA_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Por_RE_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Total_Base_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Total_IVA_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Total_RE_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Total_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Total_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Total_RE,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Total_Pedido,Decimal)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Total_Servido,Decimal)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Total_Pendiente,Decimal)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Trasp_Comunicaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Fecha_Trasp_Comunic,Date)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Tiene_RE,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Pedido_Validado,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Serie_Pedido As String, ByVal Cod_Pedido As Decimal, ByVal Cod_Proveedor As Decimal, ByVal Fecha_Pedido As Date, ByVal Fecha_Entrega As Date, ByVal Cod_Pedido_Proveedor As String, ByVal Servido As Decimal, ByVal Plazo_Entrega As String, ByVal Lugar_Entrega As String, ByVal Solicitado_Por As String, ByVal A_la_atencion_de As String, ByVal Cod_IVA_1 As Decimal, ByVal Por_IVA_1 As Decimal, ByVal Por_RE_1 As Decimal, ByVal Total_Base_1 As Decimal, ByVal Total_IVA_1 As Decimal, ByVal Total_RE_1 As Decimal, ByVal Cod_IVA_2 As Decimal, ByVal Por_IVA_2 As Decimal, ByVal Por_RE_2 As Decimal, ByVal Total_Base_2 As Decimal, ByVal Total_IVA_2 As Decimal, ByVal Total_RE_2 As Decimal, ByVal Cod_IVA_3 As Decimal, ByVal Por_IVA_3 As Decimal, ByVal Por_RE_3 As Decimal, ByVal Total_Base_3 As Decimal, ByVal Total_IVA_3 As Decimal, ByVal Total_RE_3 As Decimal, ByVal Cod_IVA_4 As Decimal, ByVal Por_IVA_4 As Decimal, ByVal Por_RE_4 As Decimal, ByVal Total_Base_4 As Decimal, ByVal Total_IVA_4 As Decimal, ByVal Total_RE_4 As Decimal, ByVal Cod_IVA_5 As Decimal, ByVal Por_IVA_5 As Decimal, ByVal Por_RE_5 As Decimal, ByVal Total_Base_5 As Decimal, ByVal Total_IVA_5 As Decimal, ByVal Total_RE_5 As Decimal, ByVal Total_Base As Decimal, ByVal Total_IVA As Decimal, ByVal Total_RE As Decimal, ByVal Total_Pedido As Decimal, ByVal Total_Servido As Decimal, ByVal Total_Pendiente As Decimal, ByVal Trasp_Comunicaciones As Boolean, ByVal Fecha_Trasp_Comunic As Date, ByVal Tiene_RE As Boolean, ByVal Pedido_Validado As Boolean, ByVal Original_Serie_Pedido As String, ByVal Original_Cod_Pedido As Decimal, ByVal Original_Cod_Proveedor As Decimal, ByVal Original_Fecha_Pedido As Date, ByVal Original_Fecha_Entrega As Date, ByVal Original_Cod_Pedido_Proveedor As String, ByVal Original_Servido As Decimal, ByVal Original_Plazo_Entrega As String, ByVal Original_Lugar_Entrega As String, ByVal Original_Solicitado_Por As String, ByVal Original_A_la_atencion_de As String, ByVal Original_Cod_IVA_1 As Decimal, ByVal Original_Por_IVA_1 As Decimal, ByVal Original_Por_RE_1 As Decimal, ByVal Original_Total_Base_1 As Decimal, ByVal Original_Total_IVA_1 As Decimal, ByVal Original_Total_RE_1 As Decimal, ByVal Original_Cod_IVA_2 As Decimal, ByVal Original_Por_IVA_2 As Decimal, ByVal Original_Por_RE_2 As Decimal, ByVal Original_Total_Base_2 As Decimal, ByVal Original_Total_IVA_2 As Decimal, ByVal Original_Total_RE_2 As Decimal, ByVal Original_Cod_IVA_3 As Decimal, ByVal Original_Por_IVA_3 As Decimal, ByVal Original_Por_RE_3 As Decimal, ByVal Original_Total_Base_3 As Decimal, ByVal Original_Total_IVA_3 As Decimal, ByVal Original_Total_RE_3 As Decimal, ByVal Original_Cod_IVA_4 As Decimal, ByVal Original_Por_IVA_4 As Decimal, ByVal Original_Por_RE_4 As Decimal, ByVal Original_Total_Base_4 As Decimal, ByVal Original_Total_IVA_4 As Decimal, ByVal Original_Total_RE_4 As Decimal, ByVal Original_Cod_IVA_5 As Decimal, ByVal Original_Por_IVA_5 As Decimal, ByVal Original_Por_RE_5 As Decimal, ByVal Original_Total_Base_5 As Decimal, ByVal Original_Total_IVA_5 As Decimal, ByVal Original_Total_RE_5 As Decimal, ByVal Original_Total_Base As Decimal, ByVal Original_Total_IVA As Decimal, ByVal Original_Total_RE As Decimal, ByVal Original_Total_Pedido As Decimal, ByVal Original_Total_Servido As Decimal, ByVal Original_Total_Pendiente As Decimal, ByVal Original_Trasp_Comunicaciones As Boolean, ByVal Original_Fecha_Trasp_Comunic As Date, ByVal Original_Tiene_RE As Boolean, ByVal Original_Pedido_Validado As Boolean) As Integer
            If (Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Pedido")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie_Pedido,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Cod_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cod_Proveedor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha_Pedido,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Entrega,Date)
            If (Cod_Pedido_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cod_Pedido_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Cod_Pedido_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Servido,Decimal)
            If (Plazo_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Plazo_Entrega")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Plazo_Entrega,String)
            End If
            If (Lugar_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lugar_Entrega")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Lugar_Entrega,String)
            End If
            If (Solicitado_Por Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Solicitado_Por")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Solicitado_Por,String)
            End If
            If (A_la_atencion_de Is Nothing) Then
                Throw New Global.System.ArgumentNullException("A_la_atencion_de")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(A_la_atencion_de,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Cod_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Por_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Por_RE_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Total_Base_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Total_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Total_RE_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Cod_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Por_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Por_RE_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Total_Base_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Total_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Total_RE_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Cod_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Por_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Por_RE_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Total_Base_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Total_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Total_RE_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Cod_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Por_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Por_RE_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Total_Base_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Total_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Total_RE_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Cod_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Por_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Por_RE_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Total_Base_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Total_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Total_RE_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Total_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Total_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Total_RE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Total_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Total_Servido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Total_Pendiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Trasp_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Fecha_Trasp_Comunic,Date)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Tiene_RE,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Pedido_Validado,Boolean)
            If (Original_Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Pedido")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Serie_Pedido,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Cod_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Cod_Proveedor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Fecha_Pedido,Date)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Fecha_Entrega,Date)
            If (Original_Cod_Pedido_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cod_Pedido_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Cod_Pedido_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Servido,Decimal)
            If (Original_Plazo_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Plazo_Entrega")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Plazo_Entrega,String)
            End If
            If (Original_Lugar_Entrega Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lugar_Entrega")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Lugar_Entrega,String)
            End If
            If (Original_Solicitado_Por Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Solicitado_Por")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Solicitado_Por,String)
            End If
            If (Original_A_la_atencion_de Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_A_la_atencion_de")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_A_la_atencion_de,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Cod_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Por_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Por_RE_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Total_Base_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Total_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Total_RE_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Cod_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Por_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Por_RE_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Total_Base_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Total_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Total_RE_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Cod_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Por_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Por_RE_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Total_Base_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Total_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Total_RE_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Cod_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Por_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Por_RE_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Total_Base_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Total_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Total_RE_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Cod_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Por_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Por_RE_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Total_Base_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Total_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Total_RE_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Total_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Total_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Total_RE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Total_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Total_Servido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Total_Pendiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Trasp_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Fecha_Trasp_Comunic,Date)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Tiene_RE,Boolean)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Pedido_Validado,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Cod_Proveedor As Decimal, ByVal Fecha_Pedido As Date, ByVal Fecha_Entrega As Date, ByVal Cod_Pedido_Proveedor As String, ByVal Servido As Decimal, ByVal Plazo_Entrega As String, ByVal Lugar_Entrega As String, ByVal Solicitado_Por As String, ByVal A_la_atencion_de As String, ByVal Cod_IVA_1 As Decimal, ByVal Por_IVA_1 As Decimal, ByVal Por_RE_1 As Decimal, ByVal Total_Base_1 As Decimal, ByVal Total_IVA_1 As Decimal, ByVal Total_RE_1 As Decimal, ByVal Cod_IVA_2 As Decimal, ByVal Por_IVA_2 As Decimal, ByVal Por_RE_2 As Decimal, ByVal Total_Base_2 As Decimal, ByVal Total_IVA_2 As Decimal, ByVal Total_RE_2 As Decimal, ByVal Cod_IVA_3 As Decimal, ByVal Por_IVA_3 As Decimal, ByVal Por_RE_3 As Decimal, ByVal Total_Base_3 As Decimal, ByVal Total_IVA_3 As Decimal, ByVal Total_RE_3 As Decimal, ByVal Cod_IVA_4 As Decimal, ByVal Por_IVA_4 As Decimal, ByVal Por_RE_4 As Decimal, ByVal Total_Base_4 As Decimal, ByVal Total_IVA_4 As Decimal, ByVal Total_RE_4 As Decimal, ByVal Cod_IVA_5 As Decimal, ByVal Por_IVA_5 As Decimal, ByVal Por_RE_5 As Decimal, ByVal Total_Base_5 As Decimal, ByVal Total_IVA_5 As Decimal, ByVal Total_RE_5 As Decimal, ByVal Total_Base As Decimal, ByVal Total_IVA As Decimal, ByVal Total_RE As Decimal, ByVal Total_Pedido As Decimal, ByVal Total_Servido As Decimal, ByVal Total_Pendiente As Decimal, ByVal Trasp_Comunicaciones As Boolean, ByVal Fecha_Trasp_Comunic As Date, ByVal Tiene_RE As Boolean, ByVal Pedido_Validado As Boolean, ByVal Original_Serie_Pedido As String, ByVal Original_Cod_Pedido As Decimal, ByVal Original_Cod_Proveedor As Decimal, ByVal Original_Fecha_Pedido As Date, ByVal Original_Fecha_Entrega As Date, ByVal Original_Cod_Pedido_Proveedor As String, ByVal Original_Servido As Decimal, ByVal Original_Plazo_Entrega As String, ByVal Original_Lugar_Entrega As String, ByVal Original_Solicitado_Por As String, ByVal Original_A_la_atencion_de As String, ByVal Original_Cod_IVA_1 As Decimal, ByVal Original_Por_IVA_1 As Decimal, ByVal Original_Por_RE_1 As Decimal, ByVal Original_Total_Base_1 As Decimal, ByVal Original_Total_IVA_1 As Decimal, ByVal Original_Total_RE_1 As Decimal, ByVal Original_Cod_IVA_2 As Decimal, ByVal Original_Por_IVA_2 As Decimal, ByVal Original_Por_RE_2 As Decimal, ByVal Original_Total_Base_2 As Decimal, ByVal Original_Total_IVA_2 As Decimal, ByVal Original_Total_RE_2 As Decimal, ByVal Original_Cod_IVA_3 As Decimal, ByVal Original_Por_IVA_3 As Decimal, ByVal Original_Por_RE_3 As Decimal, ByVal Original_Total_Base_3 As Decimal, ByVal Original_Total_IVA_3 As Decimal, ByVal Original_Total_RE_3 As Decimal, ByVal Original_Cod_IVA_4 As Decimal, ByVal Original_Por_IVA_4 As Decimal, ByVal Original_Por_RE_4 As Decimal, ByVal Original_Total_Base_4 As Decimal, ByVal Original_Total_IVA_4 As Decimal, ByVal Original_Total_RE_4 As Decimal, ByVal Original_Cod_IVA_5 As Decimal, ByVal Original_Por_IVA_5 As Decimal, ByVal Original_Por_RE_5 As Decimal, ByVal Original_Total_Base_5 As Decimal, ByVal Original_Total_IVA_5 As Decimal, ByVal Original_Total_RE_5 As Decimal, ByVal Original_Total_Base As Decimal, ByVal Original_Total_IVA As Decimal, ByVal Original_Total_RE As Decimal, ByVal Original_Total_Pedido As Decimal, ByVal Original_Total_Servido As Decimal, ByVal Original_Total_Pendiente As Decimal, ByVal Original_Trasp_Comunicaciones As Boolean, ByVal Original_Fecha_Trasp_Comunic As Date, ByVal Original_Tiene_RE As Boolean, ByVal Original_Pedido_Validado As Boolean) As Integer
            Return Me.Update(Original_Serie_Pedido, Original_Cod_Pedido, Cod_Proveedor, Fecha_Pedido, Fecha_Entrega, Cod_Pedido_Proveedor, Servido, Plazo_Entrega, Lugar_Entrega, Solicitado_Por, A_la_atencion_de, Cod_IVA_1, Por_IVA_1, Por_RE_1, Total_Base_1, Total_IVA_1, Total_RE_1, Cod_IVA_2, Por_IVA_2, Por_RE_2, Total_Base_2, Total_IVA_2, Total_RE_2, Cod_IVA_3, Por_IVA_3, Por_RE_3, Total_Base_3, Total_IVA_3, Total_RE_3, Cod_IVA_4, Por_IVA_4, Por_RE_4, Total_Base_4, Total_IVA_4, Total_RE_4, Cod_IVA_5, Por_IVA_5, Por_RE_5, Total_Base_5, Total_IVA_5, Total_RE_5, Total_Base, Total_IVA, Total_RE, Total_Pedido, Total_Servido, Total_Pendiente, Trasp_Comunicaciones, Fecha_Trasp_Comunic, Tiene_RE, Pedido_Validado, Original_Serie_Pedido, Original_Cod_Pedido, Original_Cod_Proveedor, Original_Fecha_Pedido, Original_Fecha_Entrega, Original_Cod_Pedido_Proveedor, Original_Servido, Original_Plazo_Entrega, Original_Lugar_Entrega, Original_Solicitado_Por, Original_A_la_atencion_de, Original_Cod_IVA_1, Original_Por_IVA_1, Original_Por_RE_1, Original_Total_Base_1, Original_Total_IVA_1, Original_Total_RE_1, Original_Cod_IVA_2, Original_Por_IVA_2, Original_Por_RE_2, Original_Total_Base_2, Original_Total_IVA_2, Original_Total_RE_2, Original_Cod_IVA_3, Original_Por_IVA_3, Original_Por_RE_3, Original_Total_Base_3, Original_Total_IVA_3, Original_Total_RE_3, Original_Cod_IVA_4, Original_Por_IVA_4, Original_Por_RE_4, Original_Total_Base_4, Original_Total_IVA_4, Original_Total_RE_4, Original_Cod_IVA_5, Original_Por_IVA_5, Original_Por_RE_5, Original_Total_Base_5, Original_Total_IVA_5, Original_Total_RE_5, Original_Total_Base, Original_Total_IVA, Original_Total_RE, Original_Total_Pedido, Original_Total_Servido, Original_Total_Pendiente, Original_Trasp_Comunicaciones, Original_Fecha_Trasp_Comunic, Original_Tiene_RE, Original_Pedido_Validado)
        End Function
    End Class
    
End Namespace
