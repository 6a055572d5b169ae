Namespace DsAlbaranesCTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AlbaranesC_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "AlbaranesC_Cabecera"
            tableMapping.ColumnMappings.Add("Serie_Albaran", "Serie_Albaran")
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Cod_Proveedor", "Cod_Proveedor")
            tableMapping.ColumnMappings.Add("Nom_Proveedor", "Nom_Proveedor")
            tableMapping.ColumnMappings.Add("Fecha_Albaran", "Fecha_Albaran")
            tableMapping.ColumnMappings.Add("Fecha_Entrega", "Fecha_Entrega")
            tableMapping.ColumnMappings.Add("Cod_Alba_Proveedor", "Cod_Alba_Proveedor")
            tableMapping.ColumnMappings.Add("Cod_Almacen", "Cod_Almacen")
            tableMapping.ColumnMappings.Add("Tipo_Albaran", "Tipo_Albaran")
            tableMapping.ColumnMappings.Add("IVA_Exento", "IVA_Exento")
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
            tableMapping.ColumnMappings.Add("Total_Albaran", "Total_Albaran")
            tableMapping.ColumnMappings.Add("Traspasado", "Traspasado")
            tableMapping.ColumnMappings.Add("Serie_Factura", "Serie_Factura")
            tableMapping.ColumnMappings.Add("Cod_Factura", "Cod_Factura")
            tableMapping.ColumnMappings.Add("Fecha_Factura", "Fecha_Factura")
            tableMapping.ColumnMappings.Add("Cod_FRA_Proveedor", "Cod_FRA_Proveedor")
            tableMapping.ColumnMappings.Add("Fecha_FRA_Proveedor", "Fecha_FRA_Proveedor")
            tableMapping.ColumnMappings.Add("Trasp_Comunicaciones", "Trasp_Comunicaciones")
            tableMapping.ColumnMappings.Add("Fecha_Trasp_Comunic", "Fecha_Trasp_Comunic")
            tableMapping.ColumnMappings.Add("Tiene_RE", "Tiene_RE")
            tableMapping.ColumnMappings.Add("PrecioCosteActualizar", "PrecioCosteActualizar")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AlbaranesC_Cabecera] WHERE (([Serie_Albaran] = @Original_Serie_Alba"& _ 
                "ran) AND ([Codigo] = @Original_Codigo) AND ([Cod_Proveedor] = @Original_Cod_Pro"& _ 
                "veedor) AND ([Nom_Proveedor] = @Original_Nom_Proveedor) AND ([Fecha_Albaran] = @"& _ 
                "Original_Fecha_Albaran) AND ([Fecha_Entrega] = @Original_Fecha_Entrega) AND ([Co"& _ 
                "d_Alba_Proveedor] = @Original_Cod_Alba_Proveedor) AND ([Cod_Almacen] = @Original"& _ 
                "_Cod_Almacen) AND ([Tipo_Albaran] = @Original_Tipo_Albaran) AND ([IVA_Exento] ="& _ 
                " @Original_IVA_Exento) AND ([Cod_IVA_1] = @Original_Cod_IVA_1) AND ([Por_IVA_1] "& _ 
                "= @Original_Por_IVA_1) AND ([Por_RE_1] = @Original_Por_RE_1) AND ([Total_Base_1]"& _ 
                " = @Original_Total_Base_1) AND ([Total_IVA_1] = @Original_Total_IVA_1) AND ([Tot"& _ 
                "al_RE_1] = @Original_Total_RE_1) AND ([Cod_IVA_2] = @Original_Cod_IVA_2) AND ([P"& _ 
                "or_IVA_2] = @Original_Por_IVA_2) AND ([Por_RE_2] = @Original_Por_RE_2) AND ([Tot"& _ 
                "al_Base_2] = @Original_Total_Base_2) AND ([Total_IVA_2] = @Original_Total_IVA_2)"& _ 
                " AND ([Total_RE_2] = @Original_Total_RE_2) AND ([Cod_IVA_3] = @Original_Cod_IVA"& _ 
                "_3) AND ([Por_IVA_3] = @Original_Por_IVA_3) AND ([Por_RE_3] = @Original_Por_RE_3"& _ 
                ") AND ([Total_Base_3] = @Original_Total_Base_3) AND ([Total_IVA_3] = @Original_T"& _ 
                "otal_IVA_3) AND ([Total_RE_3] = @Original_Total_RE_3) AND ([Cod_IVA_4] = @Origin"& _ 
                "al_Cod_IVA_4) AND ([Por_IVA_4] = @Original_Por_IVA_4) AND ([Por_RE_4] = @Origina"& _ 
                "l_Por_RE_4) AND ([Total_Base_4] = @Original_Total_Base_4) AND ([Total_IVA_4] = @"& _ 
                "Original_Total_IVA_4) AND ([Total_RE_4] = @Original_Total_RE_4) AND ([Cod_IVA_5]"& _ 
                " = @Original_Cod_IVA_5) AND ([Por_IVA_5] = @Original_Por_IVA_5) AND ([Por_RE_5] "& _ 
                "= @Original_Por_RE_5) AND ([Total_Base_5] = @Original_Total_Base_5) AND ([Total_"& _ 
                "IVA_5] = @Original_Total_IVA_5) AND ([Total_RE_5] = @Original_Total_RE_5) AND (["& _ 
                "Total_Base] = @Original_Total_Base) AND ([Total_IVA] = @Original_Total_IVA) AND "& _ 
                "([Total_RE] = @Original_Total_RE) AND ([Total_Albaran] = @Original_Total_Albaran"& _ 
                ") AND ([Traspasado] = @Original_Traspasado) AND ([Serie_Factura] = @Original_Ser"& _ 
                "ie_Factura) AND ([Cod_Factura] = @Original_Cod_Factura) AND ([Fecha_Factura] = @"& _ 
                "Original_Fecha_Factura) AND ([Cod_FRA_Proveedor] = @Original_Cod_FRA_Proveedor) "& _ 
                "AND ([Fecha_FRA_Proveedor] = @Original_Fecha_FRA_Proveedor) AND ([Trasp_Comunica"& _ 
                "ciones] = @Original_Trasp_Comunicaciones) AND ([Fecha_Trasp_Comunic] = @Original"& _ 
                "_Fecha_Trasp_Comunic) AND ([Tiene_RE] = @Original_Tiene_RE) AND ([PrecioCosteAct"& _ 
                "ualizar] = @Original_PrecioCosteActualizar))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nom_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nom_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Alba_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Alba_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Tipo_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Exento", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Exento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Factura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_FRA_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_FRA_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_FRA_Proveedor", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_FRA_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Trasp_Comunic", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunic", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiene_RE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiene_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrecioCosteActualizar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteActualizar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AlbaranesC_Cabecera] ([Serie_Albaran], [Codigo], [Cod_Proveedor], [N"& _ 
                "om_Proveedor], [Fecha_Albaran], [Fecha_Entrega], [Cod_Alba_Proveedor], [Cod_Alma"& _ 
                "cen], [Tipo_Albaran], [IVA_Exento], [Cod_IVA_1], [Por_IVA_1], [Por_RE_1], [Total"& _ 
                "_Base_1], [Total_IVA_1], [Total_RE_1], [Cod_IVA_2], [Por_IVA_2], [Por_RE_2], [To"& _ 
                "tal_Base_2], [Total_IVA_2], [Total_RE_2], [Cod_IVA_3], [Por_IVA_3], [Por_RE_3], "& _ 
                "[Total_Base_3], [Total_IVA_3], [Total_RE_3], [Cod_IVA_4], [Por_IVA_4], [Por_RE_4"& _ 
                "], [Total_Base_4], [Total_IVA_4], [Total_RE_4], [Cod_IVA_5], [Por_IVA_5], [Por_R"& _ 
                "E_5], [Total_Base_5], [Total_IVA_5], [Total_RE_5], [Total_Base], [Total_IVA], [T"& _ 
                "otal_RE], [Total_Albaran], [Traspasado], [Serie_Factura], [Cod_Factura], [Fecha_"& _ 
                "Factura], [Cod_FRA_Proveedor], [Fecha_FRA_Proveedor], [Trasp_Comunicaciones], [F"& _ 
                "echa_Trasp_Comunic], [Tiene_RE], [PrecioCosteActualizar]) VALUES (@Serie_Albaran"& _ 
                ", @Codigo, @Cod_Proveedor, @Nom_Proveedor, @Fecha_Albaran, @Fecha_Entrega, @Cod_"& _ 
                "Alba_Proveedor, @Cod_Almacen, @Tipo_Albaran, @IVA_Exento, @Cod_IVA_1, @Por_IVA_1"& _ 
                ", @Por_RE_1, @Total_Base_1, @Total_IVA_1, @Total_RE_1, @Cod_IVA_2, @Por_IVA_2, @"& _ 
                "Por_RE_2, @Total_Base_2, @Total_IVA_2, @Total_RE_2, @Cod_IVA_3, @Por_IVA_3, @Por"& _ 
                "_RE_3, @Total_Base_3, @Total_IVA_3, @Total_RE_3, @Cod_IVA_4, @Por_IVA_4, @Por_RE"& _ 
                "_4, @Total_Base_4, @Total_IVA_4, @Total_RE_4, @Cod_IVA_5, @Por_IVA_5, @Por_RE_5,"& _ 
                " @Total_Base_5, @Total_IVA_5, @Total_RE_5, @Total_Base, @Total_IVA, @Total_RE, @"& _ 
                "Total_Albaran, @Traspasado, @Serie_Factura, @Cod_Factura, @Fecha_Factura, @Cod_F"& _ 
                "RA_Proveedor, @Fecha_FRA_Proveedor, @Trasp_Comunicaciones, @Fecha_Trasp_Comunic,"& _ 
                " @Tiene_RE, @PrecioCosteActualizar);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie_Albaran, Codigo, Cod_Proveedor, Nom_Proveedo"& _ 
                "r, Fecha_Albaran, Fecha_Entrega, Cod_Alba_Proveedor, Cod_Almacen, Tipo_Albaran, "& _ 
                "IVA_Exento, Cod_IVA_1, Por_IVA_1, Por_RE_1, Total_Base_1, Total_IVA_1, Total_RE_"& _ 
                "1, Cod_IVA_2, Por_IVA_2, Por_RE_2, Total_Base_2, Total_IVA_2, Total_RE_2, Cod_IV"& _ 
                "A_3, Por_IVA_3, Por_RE_3, Total_Base_3, Total_IVA_3, Total_RE_3, Cod_IVA_4, Por_"& _ 
                "IVA_4, Por_RE_4, Total_Base_4, Total_IVA_4, Total_RE_4, Cod_IVA_5, Por_IVA_5, Po"& _ 
                "r_RE_5, Total_Base_5, Total_IVA_5, Total_RE_5, Total_Base, Total_IVA, Total_RE, "& _ 
                "Total_Albaran, Traspasado, Serie_Factura, Cod_Factura, Fecha_Factura, Cod_FRA_Pr"& _ 
                "oveedor, Fecha_FRA_Proveedor, Trasp_Comunicaciones, Fecha_Trasp_Comunic, Tiene_R"& _ 
                "E, PrecioCosteActualizar FROM AlbaranesC_Cabecera WHERE (Codigo = @Codigo) AND ("& _ 
                "Serie_Albaran = @Serie_Albaran)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nom_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nom_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Alba_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Alba_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Tipo_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Exento", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Exento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Factura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_FRA_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_FRA_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_FRA_Proveedor", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_FRA_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Trasp_Comunic", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunic", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiene_RE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiene_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioCosteActualizar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteActualizar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AlbaranesC_Cabecera] SET [Serie_Albaran] = @Serie_Albaran, [Codigo] = @Co"& _ 
                "digo, [Cod_Proveedor] = @Cod_Proveedor, [Nom_Proveedor] = @Nom_Proveedor, [Fech"& _ 
                "a_Albaran] = @Fecha_Albaran, [Fecha_Entrega] = @Fecha_Entrega, [Cod_Alba_Proveed"& _ 
                "or] = @Cod_Alba_Proveedor, [Cod_Almacen] = @Cod_Almacen, [Tipo_Albaran] = @Tipo_"& _ 
                "Albaran, [IVA_Exento] = @IVA_Exento, [Cod_IVA_1] = @Cod_IVA_1, [Por_IVA_1] = @Po"& _ 
                "r_IVA_1, [Por_RE_1] = @Por_RE_1, [Total_Base_1] = @Total_Base_1, [Total_IVA_1] ="& _ 
                " @Total_IVA_1, [Total_RE_1] = @Total_RE_1, [Cod_IVA_2] = @Cod_IVA_2, [Por_IVA_2]"& _ 
                " = @Por_IVA_2, [Por_RE_2] = @Por_RE_2, [Total_Base_2] = @Total_Base_2, [Total_IV"& _ 
                "A_2] = @Total_IVA_2, [Total_RE_2] = @Total_RE_2, [Cod_IVA_3] = @Cod_IVA_3, [Por_"& _ 
                "IVA_3] = @Por_IVA_3, [Por_RE_3] = @Por_RE_3, [Total_Base_3] = @Total_Base_3, [To"& _ 
                "tal_IVA_3] = @Total_IVA_3, [Total_RE_3] = @Total_RE_3, [Cod_IVA_4] = @Cod_IVA_4,"& _ 
                " [Por_IVA_4] = @Por_IVA_4, [Por_RE_4] = @Por_RE_4, [Total_Base_4] = @Total_Base_"& _ 
                "4, [Total_IVA_4] = @Total_IVA_4, [Total_RE_4] = @Total_RE_4, [Cod_IVA_5] = @Cod_"& _ 
                "IVA_5, [Por_IVA_5] = @Por_IVA_5, [Por_RE_5] = @Por_RE_5, [Total_Base_5] = @Total_"& _ 
                "Base_5, [Total_IVA_5] = @Total_IVA_5, [Total_RE_5] = @Total_RE_5, [Total_Base] ="& _ 
                " @Total_Base, [Total_IVA] = @Total_IVA, [Total_RE] = @Total_RE, [Total_Albaran] "& _ 
                "= @Total_Albaran, [Traspasado] = @Traspasado, [Serie_Factura] = @Serie_Factura, "& _ 
                "[Cod_Factura] = @Cod_Factura, [Fecha_Factura] = @Fecha_Factura, [Cod_FRA_Proveed"& _ 
                "or] = @Cod_FRA_Proveedor, [Fecha_FRA_Proveedor] = @Fecha_FRA_Proveedor, [Trasp_C"& _ 
                "omunicaciones] = @Trasp_Comunicaciones, [Fecha_Trasp_Comunic] = @Fecha_Trasp_Com"& _ 
                "unic, [Tiene_RE] = @Tiene_RE, [PrecioCosteActualizar] = @PrecioCosteActualizar W"& _ 
                "HERE (([Serie_Albaran] = @Original_Serie_Albaran) AND ([Codigo] = @Original_Codi"& _ 
                "go) AND ([Cod_Proveedor] = @Original_Cod_Proveedor) AND ([Nom_Proveedor] = @Orig"& _ 
                "inal_Nom_Proveedor) AND ([Fecha_Albaran] = @Original_Fecha_Albaran) AND ([Fecha_"& _ 
                "Entrega] = @Original_Fecha_Entrega) AND ([Cod_Alba_Proveedor] = @Original_Cod_Al"& _ 
                "ba_Proveedor) AND ([Cod_Almacen] = @Original_Cod_Almacen) AND ([Tipo_Albaran] = "& _ 
                "@Original_Tipo_Albaran) AND ([IVA_Exento] = @Original_IVA_Exento) AND ([Cod_IVA_"& _ 
                "1] = @Original_Cod_IVA_1) AND ([Por_IVA_1] = @Original_Por_IVA_1) AND ([Por_RE_1"& _ 
                "] = @Original_Por_RE_1) AND ([Total_Base_1] = @Original_Total_Base_1) AND ([Tota"& _ 
                "l_IVA_1] = @Original_Total_IVA_1) AND ([Total_RE_1] = @Original_Total_RE_1) AND "& _ 
                "([Cod_IVA_2] = @Original_Cod_IVA_2) AND ([Por_IVA_2] = @Original_Por_IVA_2) AND "& _ 
                "([Por_RE_2] = @Original_Por_RE_2) AND ([Total_Base_2] = @Original_Total_Base_2) "& _ 
                "AND ([Total_IVA_2] = @Original_Total_IVA_2) AND ([Total_RE_2] = @Original_Total_"& _ 
                "RE_2) AND ([Cod_IVA_3] = @Original_Cod_IVA_3) AND ([Por_IVA_3] = @Original_Por_I"& _ 
                "VA_3) AND ([Por_RE_3] = @Original_Por_RE_3) AND ([Total_Base_3] = @Original_Tota"& _ 
                "l_Base_3) AND ([Total_IVA_3] = @Original_Total_IVA_3) AND ([Total_RE_3] = @Origi"& _ 
                "nal_Total_RE_3) AND ([Cod_IVA_4] = @Original_Cod_IVA_4) AND ([Por_IVA_4] = @Orig"& _ 
                "inal_Por_IVA_4) AND ([Por_RE_4] = @Original_Por_RE_4) AND ([Total_Base_4] = @Ori"& _ 
                "ginal_Total_Base_4) AND ([Total_IVA_4] = @Original_Total_IVA_4) AND ([Total_RE_4"& _ 
                "] = @Original_Total_RE_4) AND ([Cod_IVA_5] = @Original_Cod_IVA_5) AND ([Por_IVA_"& _ 
                "5] = @Original_Por_IVA_5) AND ([Por_RE_5] = @Original_Por_RE_5) AND ([Total_Base_"& _ 
                "5] = @Original_Total_Base_5) AND ([Total_IVA_5] = @Original_Total_IVA_5) AND ([To"& _ 
                "tal_RE_5] = @Original_Total_RE_5) AND ([Total_Base] = @Original_Total_Base) AND "& _ 
                "([Total_IVA] = @Original_Total_IVA) AND ([Total_RE] = @Original_Total_RE) AND (["& _ 
                "Total_Albaran] = @Original_Total_Albaran) AND ([Traspasado] = @Original_Traspasa"& _ 
                "do) AND ([Serie_Factura] = @Original_Serie_Factura) AND ([Cod_Factura] = @Origin"& _ 
                "al_Cod_Factura) AND ([Fecha_Factura] = @Original_Fecha_Factura) AND ([Cod_FRA_Pr"& _ 
                "oveedor] = @Original_Cod_FRA_Proveedor) AND ([Fecha_FRA_Proveedor] = @Original_F"& _ 
                "echa_FRA_Proveedor) AND ([Trasp_Comunicaciones] = @Original_Trasp_Comunicaciones"& _ 
                ") AND ([Fecha_Trasp_Comunic] = @Original_Fecha_Trasp_Comunic) AND ([Tiene_RE] = "& _ 
                "@Original_Tiene_RE) AND ([PrecioCosteActualizar] = @Original_PrecioCosteActualiz"& _ 
                "ar));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie_Alb"& _ 
                "aran, Codigo, Cod_Proveedor, Nom_Proveedor, Fecha_Albaran, Fecha_Entrega, Cod_Al"& _ 
                "ba_Proveedor, Cod_Almacen, Tipo_Albaran, IVA_Exento, Cod_IVA_1, Por_IVA_1, Por_R"& _ 
                "E_1, Total_Base_1, Total_IVA_1, Total_RE_1, Cod_IVA_2, Por_IVA_2, Por_RE_2, Tota"& _ 
                "l_Base_2, Total_IVA_2, Total_RE_2, Cod_IVA_3, Por_IVA_3, Por_RE_3, Total_Base_3,"& _ 
                " Total_IVA_3, Total_RE_3, Cod_IVA_4, Por_IVA_4, Por_RE_4, Total_Base_4, Total_IVA"& _ 
                "_4, Total_RE_4, Cod_IVA_5, Por_IVA_5, Por_RE_5, Total_Base_5, Total_IVA_5, Total_"& _ 
                "RE_5, Total_Base, Total_IVA, Total_RE, Total_Albaran, Traspasado, Serie_Factura,"& _ 
                " Cod_Factura, Fecha_Factura, Cod_FRA_Proveedor, Fecha_FRA_Proveedor, Trasp_Comun"& _ 
                "icaciones, Fecha_Trasp_Comunic, Tiene_RE, PrecioCosteActualizar FROM AlbaranesC_"& _ 
                "Cabecera WHERE (Codigo = @Codigo) AND (Serie_Albaran = @Serie_Albaran)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nom_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nom_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Alba_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Alba_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Tipo_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Exento", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Exento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Factura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_FRA_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_FRA_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_FRA_Proveedor", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_FRA_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Trasp_Comunic", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunic", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiene_RE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiene_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioCosteActualizar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteActualizar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nom_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nom_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Albaran", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Alba_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Alba_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Tipo_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Exento", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Exento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Albaran", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Factura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_FRA_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_FRA_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_FRA_Proveedor", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_FRA_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Trasp_Comunic", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunic", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiene_RE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiene_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrecioCosteActualizar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteActualizar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos_Stocks.My.MySettings.Default.CapaDatos_StocksConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Serie_Albaran, Codigo, Cod_Proveedor, Nom_Proveedor, Fecha_Albaran,"& _ 
                " Fecha_Entrega, Cod_Alba_Proveedor, Cod_Almacen, Tipo_Albaran, IVA_Exento, Cod_"& _ 
                "IVA_1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Por_IVA_1, Por_RE_1, Total_Base_1, Total_IV"& _ 
                "A_1, Total_RE_1, Cod_IVA_2, Por_IVA_2, Por_RE_2, Total_Base_2, Total_IVA_2, Total"& _ 
                "_RE_2, Cod_IVA_3, Por_IVA_3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Por_RE_3, Total_Base_3, Total_I"& _ 
                "VA_3, Total_RE_3, Cod_IVA_4, Por_IVA_4, Por_RE_4, Total_Base_4, Total_IVA_4, Tota"& _ 
                "l_RE_4, Cod_IVA_5, Por_IVA_5, Por_RE_5, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Total_Base_5, Total_IVA_5,"& _ 
                " Total_RE_5, Total_Base, Total_IVA, Total_RE, Total_Albaran, Traspasado, Serie_F"& _ 
                "actura, Cod_Factura, Fecha_Factura, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Cod_FRA_Proveedor, Fecha_FRA_P"& _ 
                "roveedor, Trasp_Comunicaciones, Fecha_Trasp_Comunic, Tiene_RE, PrecioCosteActual"& _ 
                "izar"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            AlbaranesC_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsAlbaranesC.AlbaranesC_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsAlbaranesC.AlbaranesC_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsAlbaranesC.AlbaranesC_CabeceraDataTable = New DsAlbaranesC.AlbaranesC_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsAlbaranesC.AlbaranesC_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsAlbaranesC) As Integer
            Return Me.Adapter.Update(dataSet, "AlbaranesC_Cabecera")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie_Albaran As String, ByVal Original_Codigo As Decimal, ByVal Original_Cod_Proveedor As Decimal, ByVal Original_Nom_Proveedor As String, ByVal Original_Fecha_Albaran As Date, ByVal Original_Fecha_Entrega As Date, ByVal Original_Cod_Alba_Proveedor As String, ByVal Original_Cod_Almacen As Decimal, ByVal Original_Tipo_Albaran As Decimal, ByVal Original_IVA_Exento As Boolean, ByVal Original_Cod_IVA_1 As Decimal, ByVal Original_Por_IVA_1 As Decimal, ByVal Original_Por_RE_1 As Decimal, ByVal Original_Total_Base_1 As Decimal, ByVal Original_Total_IVA_1 As Decimal, ByVal Original_Total_RE_1 As Decimal, ByVal Original_Cod_IVA_2 As Decimal, ByVal Original_Por_IVA_2 As Decimal, ByVal Original_Por_RE_2 As Decimal, ByVal Original_Total_Base_2 As Decimal, ByVal Original_Total_IVA_2 As Decimal, ByVal Original_Total_RE_2 As Decimal, ByVal Original_Cod_IVA_3 As Decimal, ByVal Original_Por_IVA_3 As Decimal, ByVal Original_Por_RE_3 As Decimal, ByVal Original_Total_Base_3 As Decimal, ByVal Original_Total_IVA_3 As Decimal, ByVal Original_Total_RE_3 As Decimal, ByVal Original_Cod_IVA_4 As Decimal, ByVal Original_Por_IVA_4 As Decimal, ByVal Original_Por_RE_4 As Decimal, ByVal Original_Total_Base_4 As Decimal, ByVal Original_Total_IVA_4 As Decimal, ByVal Original_Total_RE_4 As Decimal, ByVal Original_Cod_IVA_5 As Decimal, ByVal Original_Por_IVA_5 As Decimal, ByVal Original_Por_RE_5 As Decimal, ByVal Original_Total_Base_5 As Decimal, ByVal Original_Total_IVA_5 As Decimal, ByVal Original_Total_RE_5 As Decimal, ByVal Original_Total_Base As Decimal, ByVal Original_Total_IVA As Decimal, ByVal Original_Total_RE As Decimal, ByVal Original_Total_Albaran As Decimal, ByVal Original_Traspasado As Boolean, ByVal Original_Serie_Factura As String, ByVal Original_Cod_Factura As Decimal, ByVal Original_Fecha_Factura As Date, ByVal Original_Cod_FRA_Proveedor As String, ByVal Original_Fecha_FRA_Proveedor As Date, ByVal Original_Trasp_Comunicaciones As Boolean, ByVal Original_Fecha_Trasp_Comunic As Date, ByVal Original_Tiene_RE As Boolean, ByVal Original_PrecioCosteActualizar As Boolean) As Integer
            If (Original_Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Albaran")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie_Albaran,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Cod_Proveedor,Decimal)
            If (Original_Nom_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nom_Proveedor")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Nom_Proveedor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Albaran,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Fecha_Entrega,Date)
            If (Original_Cod_Alba_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cod_Alba_Proveedor")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Cod_Alba_Proveedor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Cod_Almacen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Tipo_Albaran,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_IVA_Exento,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Cod_IVA_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Por_IVA_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Por_RE_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Total_Base_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Total_IVA_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Total_RE_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Cod_IVA_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Por_IVA_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Por_RE_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Total_Base_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Total_IVA_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Total_RE_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Cod_IVA_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Por_IVA_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Por_RE_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Total_Base_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Total_IVA_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Total_RE_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Cod_IVA_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Por_IVA_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Por_RE_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Total_Base_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Total_IVA_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Total_RE_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Cod_IVA_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Por_IVA_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Por_RE_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Total_Base_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Total_IVA_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Total_RE_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Total_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Total_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Total_RE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Total_Albaran,Decimal)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Traspasado,Boolean)
            If (Original_Serie_Factura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Factura")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Serie_Factura,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Cod_Factura,Decimal)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Fecha_Factura,Date)
            If (Original_Cod_FRA_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cod_FRA_Proveedor")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Cod_FRA_Proveedor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Fecha_FRA_Proveedor,Date)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Trasp_Comunicaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Fecha_Trasp_Comunic,Date)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Tiene_RE,Boolean)
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_PrecioCosteActualizar,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Serie_Albaran As String, ByVal Codigo As Decimal, ByVal Cod_Proveedor As Decimal, ByVal Nom_Proveedor As String, ByVal Fecha_Albaran As Date, ByVal Fecha_Entrega As Date, ByVal Cod_Alba_Proveedor As String, ByVal Cod_Almacen As Decimal, ByVal Tipo_Albaran As Decimal, ByVal IVA_Exento As Boolean, ByVal Cod_IVA_1 As Decimal, ByVal Por_IVA_1 As Decimal, ByVal Por_RE_1 As Decimal, ByVal Total_Base_1 As Decimal, ByVal Total_IVA_1 As Decimal, ByVal Total_RE_1 As Decimal, ByVal Cod_IVA_2 As Decimal, ByVal Por_IVA_2 As Decimal, ByVal Por_RE_2 As Decimal, ByVal Total_Base_2 As Decimal, ByVal Total_IVA_2 As Decimal, ByVal Total_RE_2 As Decimal, ByVal Cod_IVA_3 As Decimal, ByVal Por_IVA_3 As Decimal, ByVal Por_RE_3 As Decimal, ByVal Total_Base_3 As Decimal, ByVal Total_IVA_3 As Decimal, ByVal Total_RE_3 As Decimal, ByVal Cod_IVA_4 As Decimal, ByVal Por_IVA_4 As Decimal, ByVal Por_RE_4 As Decimal, ByVal Total_Base_4 As Decimal, ByVal Total_IVA_4 As Decimal, ByVal Total_RE_4 As Decimal, ByVal Cod_IVA_5 As Decimal, ByVal Por_IVA_5 As Decimal, ByVal Por_RE_5 As Decimal, ByVal Total_Base_5 As Decimal, ByVal Total_IVA_5 As Decimal, ByVal Total_RE_5 As Decimal, ByVal Total_Base As Decimal, ByVal Total_IVA As Decimal, ByVal Total_RE As Decimal, ByVal Total_Albaran As Decimal, ByVal Traspasado As Boolean, ByVal Serie_Factura As String, ByVal Cod_Factura As Decimal, ByVal Fecha_Factura As Date, ByVal Cod_FRA_Proveedor As String, ByVal Fecha_FRA_Proveedor As Date, ByVal Trasp_Comunicaciones As Boolean, ByVal Fecha_Trasp_Comunic As Date, ByVal Tiene_RE As Boolean, ByVal PrecioCosteActualizar As Boolean) As Integer
            If (Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Albaran")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie_Albaran,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Cod_Proveedor,Decimal)
            If (Nom_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nom_Proveedor")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Nom_Proveedor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha_Albaran,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Fecha_Entrega,Date)
            If (Cod_Alba_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cod_Alba_Proveedor")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Cod_Alba_Proveedor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Cod_Almacen,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Tipo_Albaran,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(IVA_Exento,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Cod_IVA_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Por_IVA_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Por_RE_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Total_Base_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Total_IVA_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Total_RE_1,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Cod_IVA_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Por_IVA_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Por_RE_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Total_Base_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Total_IVA_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Total_RE_2,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Cod_IVA_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Por_IVA_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Por_RE_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Total_Base_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Total_IVA_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Total_RE_3,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Cod_IVA_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Por_IVA_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Por_RE_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Total_Base_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Total_IVA_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Total_RE_4,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Cod_IVA_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Por_IVA_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Por_RE_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Total_Base_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Total_IVA_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Total_RE_5,Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Total_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Total_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Total_RE,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Total_Albaran,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Traspasado,Boolean)
            If (Serie_Factura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Factura")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Serie_Factura,String)
            End If
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Cod_Factura,Decimal)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Fecha_Factura,Date)
            If (Cod_FRA_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cod_FRA_Proveedor")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Cod_FRA_Proveedor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Fecha_FRA_Proveedor,Date)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Trasp_Comunicaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(Fecha_Trasp_Comunic,Date)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(Tiene_RE,Boolean)
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(PrecioCosteActualizar,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Serie_Albaran As String, ByVal Codigo As Decimal, ByVal Cod_Proveedor As Decimal, ByVal Nom_Proveedor As String, ByVal Fecha_Albaran As Date, ByVal Fecha_Entrega As Date, ByVal Cod_Alba_Proveedor As String, ByVal Cod_Almacen As Decimal, ByVal Tipo_Albaran As Decimal, ByVal IVA_Exento As Boolean, ByVal Cod_IVA_1 As Decimal, ByVal Por_IVA_1 As Decimal, ByVal Por_RE_1 As Decimal, ByVal Total_Base_1 As Decimal, ByVal Total_IVA_1 As Decimal, ByVal Total_RE_1 As Decimal, ByVal Cod_IVA_2 As Decimal, ByVal Por_IVA_2 As Decimal, ByVal Por_RE_2 As Decimal, ByVal Total_Base_2 As Decimal, ByVal Total_IVA_2 As Decimal, ByVal Total_RE_2 As Decimal, ByVal Cod_IVA_3 As Decimal, ByVal Por_IVA_3 As Decimal, ByVal Por_RE_3 As Decimal, ByVal Total_Base_3 As Decimal, ByVal Total_IVA_3 As Decimal, ByVal Total_RE_3 As Decimal, ByVal Cod_IVA_4 As Decimal, ByVal Por_IVA_4 As Decimal, ByVal Por_RE_4 As Decimal, ByVal Total_Base_4 As Decimal, ByVal Total_IVA_4 As Decimal, ByVal Total_RE_4 As Decimal, ByVal Cod_IVA_5 As Decimal, ByVal Por_IVA_5 As Decimal, ByVal Por_RE_5 As Decimal, ByVal Total_Base_5 As Decimal, ByVal Total_IVA_5 As Decimal, ByVal Total_RE_5 As Decimal, ByVal Total_Base As Decimal, ByVal Total_IVA As Decimal, ByVal Total_RE As Decimal, ByVal Total_Albaran As Decimal, ByVal Traspasado As Boolean, ByVal Serie_Factura As String, ByVal Cod_Factura As Decimal, ByVal Fecha_Factura As Date, ByVal Cod_FRA_Proveedor As String, ByVal Fecha_FRA_Proveedor As Date, ByVal Trasp_Comunicaciones As Boolean, ByVal Fecha_Trasp_Comunic As Date, ByVal Tiene_RE As Boolean, ByVal PrecioCosteActualizar As Boolean, ByVal Original_Serie_Albaran As String, ByVal Original_Codigo As Decimal, ByVal Original_Cod_Proveedor As Decimal, ByVal Original_Nom_Proveedor As String, ByVal Original_Fecha_Albaran As Date, ByVal Original_Fecha_Entrega As Date, ByVal Original_Cod_Alba_Proveedor As String, ByVal Original_Cod_Almacen As Decimal, ByVal Original_Tipo_Albaran As Decimal, ByVal Original_IVA_Exento As Boolean, ByVal Original_Cod_IVA_1 As Decimal, ByVal Original_Por_IVA_1 As Decimal, ByVal Original_Por_RE_1 As Decimal, ByVal Original_Total_Base_1 As Decimal, ByVal Original_Total_IVA_1 As Decimal, ByVal Original_Total_RE_1 As Decimal, ByVal Original_Cod_IVA_2 As Decimal, ByVal Original_Por_IVA_2 As Decimal, ByVal Original_Por_RE_2 As Decimal, ByVal Original_Total_Base_2 As Decimal, ByVal Original_Total_IVA_2 As Decimal, ByVal Original_Total_RE_2 As Decimal, ByVal Original_Cod_IVA_3 As Decimal, ByVal Original_Por_IVA_3 As Decimal, ByVal Original_Por_RE_3 As Decimal, ByVal Original_Total_Base_3 As Decimal, ByVal Original_Total_IVA_3 As Decimal, ByVal Original_Total_RE_3 As Decimal, ByVal Original_Cod_IVA_4 As Decimal, ByVal Original_Por_IVA_4 As Decimal, ByVal Original_Por_RE_4 As Decimal, ByVal Original_Total_Base_4 As Decimal, ByVal Original_Total_IVA_4 As Decimal, ByVal Original_Total_RE_4 As Decimal, ByVal Original_Cod_IVA_5 As Decimal, ByVal Original_Por_IVA_5 As Decimal, ByVal Original_Por_RE_5 As Decimal, ByVal Original_Total_Base_5 As Decimal, ByVal Original_Total_IVA_5 As Decimal, ByVal Original_Total_RE_5 As Decimal, ByVal Original_Total_Base As Decimal, ByVal Original_Total_IVA As Decimal, ByVal Original_Total_RE As Decimal, ByVal Original_Total_Albaran As Decimal, ByVal Original_Traspasado As Boolean, ByVal Original_Serie_Factura As String, ByVal Original_Cod_Factura As Decimal, ByVal Original_Fecha_Factura As Date, ByVal Original_Cod_FRA_Proveedor As String, ByVal Original_Fecha_FRA_Proveedor As Date, ByVal Original_Trasp_Comunicaciones As Boolean, ByVal Original_Fecha_Trasp_Comunic As Date, ByVal Original_Tiene_RE As Boolean, ByVal Original_PrecioCosteActualizar As Boolean) As Integer
            If (Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Albaran")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie_Albaran,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cod_Proveedor,Decimal)
            If (Nom_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nom_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Nom_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Albaran,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Fecha_Entrega,Date)
            If (Cod_Alba_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cod_Alba_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Cod_Alba_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Cod_Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Tipo_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IVA_Exento,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Cod_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Por_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Por_RE_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Total_Base_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Total_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Total_RE_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Cod_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Por_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Por_RE_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Total_Base_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Total_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Total_RE_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Cod_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Por_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Por_RE_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Total_Base_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Total_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Total_RE_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Cod_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Por_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Por_RE_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Total_Base_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Total_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Total_RE_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Cod_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Por_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Por_RE_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Total_Base_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Total_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Total_RE_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Total_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Total_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Total_RE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Total_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Traspasado,Boolean)
            If (Serie_Factura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Factura")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Serie_Factura,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Cod_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Fecha_Factura,Date)
            If (Cod_FRA_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cod_FRA_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Cod_FRA_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Fecha_FRA_Proveedor,Date)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Trasp_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Fecha_Trasp_Comunic,Date)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Tiene_RE,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(PrecioCosteActualizar,Boolean)
            If (Original_Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Albaran")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Serie_Albaran,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Cod_Proveedor,Decimal)
            If (Original_Nom_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nom_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Nom_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Fecha_Albaran,Date)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Fecha_Entrega,Date)
            If (Original_Cod_Alba_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cod_Alba_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Cod_Alba_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Cod_Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Tipo_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_IVA_Exento,Boolean)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Cod_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Por_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Por_RE_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Total_Base_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Total_IVA_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Total_RE_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Cod_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Por_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Por_RE_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Total_Base_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Total_IVA_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Total_RE_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Cod_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Por_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Por_RE_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Total_Base_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Total_IVA_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Total_RE_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Cod_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Por_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Por_RE_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Total_Base_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Total_IVA_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Total_RE_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Cod_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Por_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Por_RE_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Total_Base_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Total_IVA_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Total_RE_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Total_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Total_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Total_RE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Total_Albaran,Decimal)
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Traspasado,Boolean)
            If (Original_Serie_Factura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Factura")
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Serie_Factura,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Cod_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Fecha_Factura,Date)
            If (Original_Cod_FRA_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cod_FRA_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Cod_FRA_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Fecha_FRA_Proveedor,Date)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Trasp_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Fecha_Trasp_Comunic,Date)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Tiene_RE,Boolean)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_PrecioCosteActualizar,Boolean)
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
                    ByVal Cod_Proveedor As Decimal,  _
                    ByVal Nom_Proveedor As String,  _
                    ByVal Fecha_Albaran As Date,  _
                    ByVal Fecha_Entrega As Date,  _
                    ByVal Cod_Alba_Proveedor As String,  _
                    ByVal Cod_Almacen As Decimal,  _
                    ByVal Tipo_Albaran As Decimal,  _
                    ByVal IVA_Exento As Boolean,  _
                    ByVal Cod_IVA_1 As Decimal,  _
                    ByVal Por_IVA_1 As Decimal,  _
                    ByVal Por_RE_1 As Decimal,  _
                    ByVal Total_Base_1 As Decimal,  _
                    ByVal Total_IVA_1 As Decimal,  _
                    ByVal Total_RE_1 As Decimal,  _
                    ByVal Cod_IVA_2 As Decimal,  _
                    ByVal Por_IVA_2 As Decimal,  _
                    ByVal Por_RE_2 As Decimal,  _
                    ByVal Total_Base_2 As Decimal,  _
                    ByVal Total_IVA_2 As Decimal,  _
                    ByVal Total_RE_2 As Decimal,  _
                    ByVal Cod_IVA_3 As Decimal,  _
                    ByVal Por_IVA_3 As Decimal,  _
                    ByVal Por_RE_3 As Decimal,  _
                    ByVal Total_Base_3 As Decimal,  _
                    ByVal Total_IVA_3 As Decimal,  _
                    ByVal Total_RE_3 As Decimal,  _
                    ByVal Cod_IVA_4 As Decimal,  _
                    ByVal Por_IVA_4 As Decimal,  _
                    ByVal Por_RE_4 As Decimal,  _
                    ByVal Total_Base_4 As Decimal,  _
                    ByVal Total_IVA_4 As Decimal,  _
                    ByVal Total_RE_4 As Decimal,  _
                    ByVal Cod_IVA_5 As Decimal,  _
                    ByVal Por_IVA_5 As Decimal,  _
                    ByVal Por_RE_5 As Decimal,  _
                    ByVal Total_Base_5 As Decimal,  _
                    ByVal Total_IVA_5 As Decimal,  _
                    ByVal Total_RE_5 As Decimal,  _
                    ByVal Total_Base As Decimal,  _
                    ByVal Total_IVA As Decimal,  _
                    ByVal Total_RE As Decimal,  _
                    ByVal Total_Albaran As Decimal,  _
                    ByVal Traspasado As Boolean,  _
                    ByVal Serie_Factura As String,  _
                    ByVal Cod_Factura As Decimal,  _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Cod_FRA_Proveedor As String,  _
                    ByVal Fecha_FRA_Proveedor As Date,  _
                    ByVal Trasp_Comunicaciones As Boolean,  _
                    ByVal Fecha_Trasp_Comunic As Date,  _
                    ByVal Tiene_RE As Boolean,  _
                    ByVal PrecioCosteActualizar As Boolean,  _
                    ByVal Original_Serie_Albaran As String,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Cod_Proveedor As Decimal,  _
                    ByVal Original_Nom_Proveedor As String,  _
                    ByVal Original_Fecha_Albaran As Date,  _
                    ByVal Original_Fecha_Entrega As Date,  _
                    ByVal Original_Cod_Alba_Proveedor As String,  _
                    ByVal Original_Cod_Almacen As Decimal,  _
                    ByVal Original_Tipo_Albaran As Decimal,  _
                    ByVal Original_IVA_Exento As Boolean,  _
                    ByVal Original_Cod_IVA_1 As Decimal,  _
                    ByVal Original_Por_IVA_1 As Decimal,  _
                    ByVal Original_Por_RE_1 As Decimal,  _
                    ByVal Original_Total_Base_1 As Decimal,  _
                    ByVal Original_Total_IVA_1 As Decimal,  _
                    ByVal Original_Total_RE_1 As Decimal,  _
                    ByVal Original_Cod_IVA_2 As Decimal,  _
                    ByVal Original_Por_IVA_2 As Decimal,  _
                    ByVal Original_Por_RE_2 As Decimal,  _
                    ByVal Original_Total_Base_2 As Decimal,  _
                    ByVal Original_Total_IVA_2 As Decimal,  _
                    ByVal Original_Total_RE_2 As Decimal,  _
                    ByVal Original_Cod_IVA_3 As Decimal,  _
                    ByVal Original_Por_IVA_3 As Decimal,  _
                    ByVal Original_Por_RE_3 As Decimal,  _
                    ByVal Original_Total_Base_3 As Decimal,  _
                    ByVal Original_Total_IVA_3 As Decimal,  _
                    ByVal Original_Total_RE_3 As Decimal,  _
                    ByVal Original_Cod_IVA_4 As Decimal,  _
                    ByVal Original_Por_IVA_4 As Decimal,  _
                    ByVal Original_Por_RE_4 As Decimal,  _
                    ByVal Original_Total_Base_4 As Decimal,  _
                    ByVal Original_Total_IVA_4 As Decimal,  _
                    ByVal Original_Total_RE_4 As Decimal,  _
                    ByVal Original_Cod_IVA_5 As Decimal,  _
                    ByVal Original_Por_IVA_5 As Decimal,  _
                    ByVal Original_Por_RE_5 As Decimal,  _
                    ByVal Original_Total_Base_5 As Decimal,  _
                    ByVal Original_Total_IVA_5 As Decimal,  _
                    ByVal Original_Total_RE_5 As Decimal,  _
                    ByVal Original_Total_Base As Decimal,  _
                    ByVal Original_Total_IVA As Decimal,  _
                    ByVal Original_Total_RE As Decimal,  _
                    ByVal Original_Total_Albaran As Decimal,  _
                    ByVal Original_Traspasado As Boolean,  _
                    ByVal Original_Serie_Factura As String,  _
                    ByVal Original_Cod_Factura As Decimal,  _
                    ByVal Original_Fecha_Factura As Date,  _
                    ByVal Original_Cod_FRA_Proveedor As String,  _
                    ByVal Original_Fecha_FRA_Proveedor As Date,  _
                    ByVal Original_Trasp_Comunicaciones As Boolean,  _
                    ByVal Original_Fecha_Trasp_Comunic As Date,  _
                    ByVal Original_Tiene_RE As Boolean,  _
                    ByVal Original_PrecioCosteActualizar As Boolean) As Integer
            Return Me.Update(Original_Serie_Albaran, Original_Codigo, Cod_Proveedor, Nom_Proveedor, Fecha_Albaran, Fecha_Entrega, Cod_Alba_Proveedor, Cod_Almacen, Tipo_Albaran, IVA_Exento, Cod_IVA_1, Por_IVA_1, Por_RE_1, Total_Base_1, Total_IVA_1, Total_RE_1, Cod_IVA_2, Por_IVA_2, Por_RE_2, Total_Base_2, Total_IVA_2, Total_RE_2, Cod_IVA_3, Por_IVA_3, Por_RE_3, Total_Base_3, Total_IVA_3, Total_RE_3, Cod_IVA_4, Por_IVA_4, Por_RE_4, Total_Base_4, Total_IVA_4, Total_RE_4, Cod_IVA_5, Por_IVA_5, Por_RE_5, Total_Base_5, Total_IVA_5, Total_RE_5, Total_Base, Total_IVA, Total_RE, Total_Albaran, Traspasado, Serie_Factura, Cod_Factura, Fecha_Factura, Cod_FRA_Proveedor, Fecha_FRA_Proveedor, Trasp_Comunicaciones, Fecha_Trasp_Comunic, Tiene_RE, PrecioCosteActualizar, Original_Serie_Albaran, Original_Codigo, Original_Cod_Proveedor, Original_Nom_Proveedor, Original_Fecha_Albaran, Original_Fecha_Entrega, Original_Cod_Alba_Proveedor, Original_Cod_Almacen, Original_Tipo_Albaran, Original_IVA_Exento, Original_Cod_IVA_1, Original_Por_IVA_1, Original_Por_RE_1, Original_Total_Base_1, Original_Total_IVA_1, Original_Total_RE_1, Original_Cod_IVA_2, Original_Por_IVA_2, Original_Por_RE_2, Original_Total_Base_2, Original_Total_IVA_2, Original_Total_RE_2, Original_Cod_IVA_3, Original_Por_IVA_3, Original_Por_RE_3, Original_Total_Base_3, Original_Total_IVA_3, Original_Total_RE_3, Original_Cod_IVA_4, Original_Por_IVA_4, Original_Por_RE_4, Original_Total_Base_4, Original_Total_IVA_4, Original_Total_RE_4, Original_Cod_IVA_5, Original_Por_IVA_5, Original_Por_RE_5, Original_Total_Base_5, Original_Total_IVA_5, Original_Total_RE_5, Original_Total_Base, Original_Total_IVA, Original_Total_RE, Original_Total_Albaran, Original_Traspasado, Original_Serie_Factura, Original_Cod_Factura, Original_Fecha_Factura, Original_Cod_FRA_Proveedor, Original_Fecha_FRA_Proveedor, Original_Trasp_Comunicaciones, Original_Fecha_Trasp_Comunic, Original_Tiene_RE, Original_PrecioCosteActualizar)
        End Function
    End Class
    
End Namespace
