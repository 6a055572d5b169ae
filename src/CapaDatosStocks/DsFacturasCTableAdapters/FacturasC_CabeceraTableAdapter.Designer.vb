Namespace DsFacturasCTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FacturasC_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "FacturasC_Cabecera"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("N_FRA", "N_FRA")
            tableMapping.ColumnMappings.Add("Cod_Proveedor", "Cod_Proveedor")
            tableMapping.ColumnMappings.Add("Fecha_FRA_Prov", "Fecha_FRA_Prov")
            tableMapping.ColumnMappings.Add("Fecha_Recepcion", "Fecha_Recepcion")
            tableMapping.ColumnMappings.Add("N_FRA_Proveedor", "N_FRA_Proveedor")
            tableMapping.ColumnMappings.Add("Forma_De_Pago", "Forma_De_Pago")
            tableMapping.ColumnMappings.Add("Total_Base", "Total_Base")
            tableMapping.ColumnMappings.Add("Total_IVA", "Total_IVA")
            tableMapping.ColumnMappings.Add("Total_RE", "Total_RE")
            tableMapping.ColumnMappings.Add("Total_Factura", "Total_Factura")
            tableMapping.ColumnMappings.Add("Importe_Total", "Importe_Total")
            tableMapping.ColumnMappings.Add("Dto_Por", "Dto_Por")
            tableMapping.ColumnMappings.Add("Importe_Dto", "Importe_Dto")
            tableMapping.ColumnMappings.Add("Dto_Por_PP", "Dto_Por_PP")
            tableMapping.ColumnMappings.Add("Importe_Dto_PP", "Importe_Dto_PP")
            tableMapping.ColumnMappings.Add("Financiacion_Por", "Financiacion_Por")
            tableMapping.ColumnMappings.Add("Importe_Financiacion", "Importe_Financiacion")
            tableMapping.ColumnMappings.Add("Base_1", "Base_1")
            tableMapping.ColumnMappings.Add("Base_2", "Base_2")
            tableMapping.ColumnMappings.Add("Base_3", "Base_3")
            tableMapping.ColumnMappings.Add("Base_4", "Base_4")
            tableMapping.ColumnMappings.Add("Base_5", "Base_5")
            tableMapping.ColumnMappings.Add("IVA_Por_1", "IVA_Por_1")
            tableMapping.ColumnMappings.Add("IVA_Por_2", "IVA_Por_2")
            tableMapping.ColumnMappings.Add("IVA_Por_3", "IVA_Por_3")
            tableMapping.ColumnMappings.Add("IVA_Por_4", "IVA_Por_4")
            tableMapping.ColumnMappings.Add("IVA_Por_5", "IVA_Por_5")
            tableMapping.ColumnMappings.Add("Cuota_1", "Cuota_1")
            tableMapping.ColumnMappings.Add("Cuota_2", "Cuota_2")
            tableMapping.ColumnMappings.Add("Cuota_3", "Cuota_3")
            tableMapping.ColumnMappings.Add("Cuota_4", "Cuota_4")
            tableMapping.ColumnMappings.Add("Cuota_5", "Cuota_5")
            tableMapping.ColumnMappings.Add("RE_Por_1", "RE_Por_1")
            tableMapping.ColumnMappings.Add("RE_Por_2", "RE_Por_2")
            tableMapping.ColumnMappings.Add("RE_Por_3", "RE_Por_3")
            tableMapping.ColumnMappings.Add("RE_Por_4", "RE_Por_4")
            tableMapping.ColumnMappings.Add("RE_Por_5", "RE_Por_5")
            tableMapping.ColumnMappings.Add("RE_1", "RE_1")
            tableMapping.ColumnMappings.Add("RE_2", "RE_2")
            tableMapping.ColumnMappings.Add("RE_3", "RE_3")
            tableMapping.ColumnMappings.Add("RE_4", "RE_4")
            tableMapping.ColumnMappings.Add("RE_5", "RE_5")
            tableMapping.ColumnMappings.Add("Traspa_Comunic", "Traspa_Comunic")
            tableMapping.ColumnMappings.Add("Fecha_Trasp_Com", "Fecha_Trasp_Com")
            tableMapping.ColumnMappings.Add("Nombre_Proveedor", "Nombre_Proveedor")
            tableMapping.ColumnMappings.Add("Factura_Pagada", "Factura_Pagada")
            tableMapping.ColumnMappings.Add("Importe_Pendiente", "Importe_Pendiente")
            tableMapping.ColumnMappings.Add("FechaModifTotales", "FechaModifTotales")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FacturasC_Cabecera] WHERE (([Serie] = @Original_Serie) AND ([N_FRA]"& _ 
                " = @Original_N_FRA) AND ([Cod_Proveedor] = @Original_Cod_Proveedor) AND ([Fecha_"& _ 
                "FRA_Prov] = @Original_Fecha_FRA_Prov) AND ([Fecha_Recepcion] = @Original_Fecha_R"& _ 
                "ecepcion) AND ([N_FRA_Proveedor] = @Original_N_FRA_Proveedor) AND ([Forma_De_Pag"& _ 
                "o] = @Original_Forma_De_Pago) AND ([Total_Base] = @Original_Total_Base) AND ([To"& _ 
                "tal_IVA] = @Original_Total_IVA) AND ([Total_RE] = @Original_Total_RE) AND ([Tota"& _ 
                "l_Factura] = @Original_Total_Factura) AND ([Importe_Total] = @Original_Importe_T"& _ 
                "otal) AND ([Dto_Por] = @Original_Dto_Por) AND ([Importe_Dto] = @Original_Importe"& _ 
                "_Dto) AND ([Dto_Por_PP] = @Original_Dto_Por_PP) AND ([Importe_Dto_PP] = @Original"& _ 
                "_Importe_Dto_PP) AND ([Financiacion_Por] = @Original_Financiacion_Por) AND ([Imp"& _ 
                "orte_Financiacion] = @Original_Importe_Financiacion) AND ([Base_1] = @Original_B"& _ 
                "ase_1) AND ([Base_2] = @Original_Base_2) AND ([Base_3] = @Original_Base_3) AND (["& _ 
                "Base_4] = @Original_Base_4) AND ([Base_5] = @Original_Base_5) AND ([IVA_Por_1] ="& _ 
                " @Original_IVA_Por_1) AND ([IVA_Por_2] = @Original_IVA_Por_2) AND ([IVA_Por_3] ="& _ 
                " @Original_IVA_Por_3) AND ([IVA_Por_4] = @Original_IVA_Por_4) AND ([IVA_Por_5] ="& _ 
                " @Original_IVA_Por_5) AND ([Cuota_1] = @Original_Cuota_1) AND ([Cuota_2] = @Orig"& _ 
                "inal_Cuota_2) AND ([Cuota_3] = @Original_Cuota_3) AND ([Cuota_4] = @Original_Cuo"& _ 
                "ta_4) AND ([Cuota_5] = @Original_Cuota_5) AND ([RE_Por_1] = @Original_RE_Por_1) "& _ 
                "AND ([RE_Por_2] = @Original_RE_Por_2) AND ([RE_Por_3] = @Original_RE_Por_3) AND ("& _ 
                "[RE_Por_4] = @Original_RE_Por_4) AND ([RE_Por_5] = @Original_RE_Por_5) AND ([RE_1"& _ 
                "] = @Original_RE_1) AND ([RE_2] = @Original_RE_2) AND ([RE_3] = @Original_RE_3) A"& _ 
                "ND ([RE_4] = @Original_RE_4) AND ([RE_5] = @Original_RE_5) AND ([Traspa_Comunic]"& _ 
                " = @Original_Traspa_Comunic) AND ([Fecha_Trasp_Com] = @Original_Fecha_Trasp_Com)"& _ 
                " AND ([Nombre_Proveedor] = @Original_Nombre_Proveedor) AND ([Factura_Pagada] = @"& _ 
                "Original_Factura_Pagada) AND ([Importe_Pendiente] = @Original_Importe_Pendiente)"& _ 
                " AND ([FechaModifTotales] = @Original_FechaModifTotales))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_FRA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "N_FRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_FRA_Prov", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_FRA_Prov", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Recepcion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Recepcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_FRA_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "N_FRA_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_De_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_De_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Por", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Por", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Por_PP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Por_PP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Dto_PP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Dto_PP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Financiacion_Por", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Financiacion_Por", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Financiacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Financiacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspa_Comunic", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspa_Comunic", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Trasp_Com", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Com", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Factura_Pagada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Factura_Pagada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Pendiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaModifTotales", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaModifTotales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FacturasC_Cabecera] SET [Serie] = @Serie, [N_FRA] = @N_FRA, [Cod_Proveed"& _ 
                "or] = @Cod_Proveedor, [Fecha_FRA_Prov] = @Fecha_FRA_Prov, [Fecha_Recepcion] = @F"& _ 
                "echa_Recepcion, [N_FRA_Proveedor] = @N_FRA_Proveedor, [Forma_De_Pago] = @Forma_D"& _ 
                "e_Pago, [Total_Base] = @Total_Base, [Total_IVA] = @Total_IVA, [Total_RE] = @Tota"& _ 
                "l_RE, [Total_Factura] = @Total_Factura, [Importe_Total] = @Importe_Total, [Dto_P"& _ 
                "or] = @Dto_Por, [Importe_Dto] = @Importe_Dto, [Dto_Por_PP] = @Dto_Por_PP, [Impor"& _ 
                "te_Dto_PP] = @Importe_Dto_PP, [Financiacion_Por] = @Financiacion_Por, [Importe_Fi"& _ 
                "nanciacion] = @Importe_Financiacion, [Base_1] = @Base_1, [Base_2] = @Base_2, [Bas"& _ 
                "e_3] = @Base_3, [Base_4] = @Base_4, [Base_5] = @Base_5, [IVA_Por_1] = @IVA_Por_1"& _ 
                ", [IVA_Por_2] = @IVA_Por_2, [IVA_Por_3] = @IVA_Por_3, [IVA_Por_4] = @IVA_Por_4, ["& _ 
                "IVA_Por_5] = @IVA_Por_5, [Cuota_1] = @Cuota_1, [Cuota_2] = @Cuota_2, [Cuota_3] = "& _ 
                "@Cuota_3, [Cuota_4] = @Cuota_4, [Cuota_5] = @Cuota_5, [RE_Por_1] = @RE_Por_1, [R"& _ 
                "E_Por_2] = @RE_Por_2, [RE_Por_3] = @RE_Por_3, [RE_Por_4] = @RE_Por_4, [RE_Por_5]"& _ 
                " = @RE_Por_5, [RE_1] = @RE_1, [RE_2] = @RE_2, [RE_3] = @RE_3, [RE_4] = @RE_4, [RE"& _ 
                "_5] = @RE_5, [Traspa_Comunic] = @Traspa_Comunic, [Fecha_Trasp_Com] = @Fecha_Tras"& _ 
                "p_Com, [Nombre_Proveedor] = @Nombre_Proveedor, [Factura_Pagada] = @Factura_Pagad"& _ 
                "a, [Importe_Pendiente] = @Importe_Pendiente, [FechaModifTotales] = @FechaModifTo"& _ 
                "tales WHERE (([Serie] = @Original_Serie) AND ([N_FRA] = @Original_N_FRA) AND ([Co"& _ 
                "d_Proveedor] = @Original_Cod_Proveedor) AND ([Fecha_FRA_Prov] = @Original_Fecha_"& _ 
                "FRA_Prov) AND ([Fecha_Recepcion] = @Original_Fecha_Recepcion) AND ([N_FRA_Provee"& _ 
                "dor] = @Original_N_FRA_Proveedor) AND ([Forma_De_Pago] = @Original_Forma_De_Pago"& _ 
                ") AND ([Total_Base] = @Original_Total_Base) AND ([Total_IVA] = @Original_Total_I"& _ 
                "VA) AND ([Total_RE] = @Original_Total_RE) AND ([Total_Factura] = @Original_Total"& _ 
                "_Factura) AND ([Importe_Total] = @Original_Importe_Total) AND ([Dto_Por] = @Orig"& _ 
                "inal_Dto_Por) AND ([Importe_Dto] = @Original_Importe_Dto) AND ([Dto_Por_PP] = @Or"& _ 
                "iginal_Dto_Por_PP) AND ([Importe_Dto_PP] = @Original_Importe_Dto_PP) AND ([Financ"& _ 
                "iacion_Por] = @Original_Financiacion_Por) AND ([Importe_Financiacion] = @Original"& _ 
                "_Importe_Financiacion) AND ([Base_1] = @Original_Base_1) AND ([Base_2] = @Origina"& _ 
                "l_Base_2) AND ([Base_3] = @Original_Base_3) AND ([Base_4] = @Original_Base_4) AND"& _ 
                " ([Base_5] = @Original_Base_5) AND ([IVA_Por_1] = @Original_IVA_Por_1) AND ([IVA_"& _ 
                "Por_2] = @Original_IVA_Por_2) AND ([IVA_Por_3] = @Original_IVA_Por_3) AND ([IVA_P"& _ 
                "or_4] = @Original_IVA_Por_4) AND ([IVA_Por_5] = @Original_IVA_Por_5) AND ([Cuota_"& _ 
                "1] = @Original_Cuota_1) AND ([Cuota_2] = @Original_Cuota_2) AND ([Cuota_3] = @Ori"& _ 
                "ginal_Cuota_3) AND ([Cuota_4] = @Original_Cuota_4) AND ([Cuota_5] = @Original_Cu"& _ 
                "ota_5) AND ([RE_Por_1] = @Original_RE_Por_1) AND ([RE_Por_2] = @Original_RE_Por_2"& _ 
                ") AND ([RE_Por_3] = @Original_RE_Por_3) AND ([RE_Por_4] = @Original_RE_Por_4) AND"& _ 
                " ([RE_Por_5] = @Original_RE_Por_5) AND ([RE_1] = @Original_RE_1) AND ([RE_2] = @O"& _ 
                "riginal_RE_2) AND ([RE_3] = @Original_RE_3) AND ([RE_4] = @Original_RE_4) AND ([R"& _ 
                "E_5] = @Original_RE_5) AND ([Traspa_Comunic] = @Original_Traspa_Comunic) AND ([Fe"& _ 
                "cha_Trasp_Com] = @Original_Fecha_Trasp_Com) AND ([Nombre_Proveedor] = @Original_N"& _ 
                "ombre_Proveedor) AND ([Factura_Pagada] = @Original_Factura_Pagada) AND ([Importe"& _ 
                "_Pendiente] = @Original_Importe_Pendiente) AND ([FechaModifTotales] = @Original_"& _ 
                "FechaModifTotales));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, N_FRA, Cod_P"& _ 
                "roveedor, Fecha_FRA_Prov, Fecha_Recepcion, N_FRA_Proveedor, Forma_De_Pago, Total"& _ 
                "_Base, Total_IVA, Total_RE, Total_Factura, Importe_Total, Dto_Por, Importe_Dto, "& _ 
                "Dto_Por_PP, Importe_Dto_PP, Financiacion_Por, Importe_Financiacion, Base_1, Base"& _ 
                "_2, Base_3, Base_4, Base_5, IVA_Por_1, IVA_Por_2, IVA_Por_3, IVA_Por_4, IVA_Por_"& _ 
                "5, Cuota_1, Cuota_2, Cuota_3, Cuota_4, Cuota_5, RE_Por_1, RE_Por_2, RE_Por_3, RE"& _ 
                "_Por_4, RE_Por_5, RE_1, RE_2, RE_3, RE_4, RE_5, Traspa_Comunic, Fecha_Trasp_Com, "& _ 
                "Nombre_Proveedor, Factura_Pagada, Importe_Pendiente, FechaModifTotales FROM Fact"& _ 
                "urasC_Cabecera WHERE (N_FRA = @N_FRA) AND (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_FRA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "N_FRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_FRA_Prov", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_FRA_Prov", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Recepcion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Recepcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_FRA_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "N_FRA_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_De_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_De_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Por", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Por", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Por_PP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Por_PP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Dto_PP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Dto_PP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Financiacion_Por", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Financiacion_Por", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Financiacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Financiacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuota_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuota_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuota_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuota_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuota_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RE_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Traspa_Comunic", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspa_Comunic", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Trasp_Com", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Com", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Factura_Pagada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Factura_Pagada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Pendiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaModifTotales", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaModifTotales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_FRA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "N_FRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_FRA_Prov", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_FRA_Prov", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Recepcion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Recepcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_FRA_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "N_FRA_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_De_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_De_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Por", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Por", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Por_PP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Por_PP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Dto_PP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Dto_PP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Financiacion_Por", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Financiacion_Por", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Financiacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Financiacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA_Por_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_Por_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "RE_Por_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RE_5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "RE_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Traspa_Comunic", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Traspa_Comunic", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Trasp_Com", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Com", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Factura_Pagada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Factura_Pagada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Pendiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaModifTotales", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaModifTotales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos_Stocks.My.MySettings.Default.TpvNetConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Serie, N_FRA, Cod_Proveedor, Fecha_FRA_Prov, Fecha_Recepcion, N_F"& _ 
                "RA_Proveedor, Forma_De_Pago, Total_Base, Total_IVA, Total_RE, Total_Factura, Imp"& _ 
                "orte_Total, Dto_Por, Importe_Dto, Dto_Por_PP, Importe_Dto_PP, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""& _ 
                "                         Financiacion_Por, Importe_Financiacion, Base_1, Base_"& _ 
                "2, Base_3, Base_4, Base_5, IVA_Por_1, IVA_Por_2, IVA_Por_3, IVA_Por_4, IVA_Por_5"& _ 
                ", Cuota_1, Cuota_2, Cuota_3, Cuota_4, Cuota_5, RE_Por_1, RE_Por_2, RE_Por_3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&""& _ 
                "                         RE_Por_4, RE_Por_5, RE_1, RE_2, RE_3, RE_4, RE_5, Trasp"& _ 
                "a_Comunic, Fecha_Trasp_Com, Nombre_Proveedor, Factura_Pagada, Importe_Pendiente,"& _ 
                " FechaModifTotales"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FacturasC_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturasC.FacturasC_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFacturasC.FacturasC_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFacturasC.FacturasC_CabeceraDataTable = New DsFacturasC.FacturasC_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFacturasC.FacturasC_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFacturasC) As Integer
            Return Me.Adapter.Update(dataSet, "FacturasC_Cabecera")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_N_FRA As Decimal, ByVal Original_Cod_Proveedor As Decimal, ByVal Original_Fecha_FRA_Prov As Date, ByVal Original_Fecha_Recepcion As Date, ByVal Original_N_FRA_Proveedor As String, ByVal Original_Forma_De_Pago As Decimal, ByVal Original_Total_Base As Decimal, ByVal Original_Total_IVA As Decimal, ByVal Original_Total_RE As Decimal, ByVal Original_Total_Factura As Decimal, ByVal Original_Importe_Total As Decimal, ByVal Original_Dto_Por As Decimal, ByVal Original_Importe_Dto As Decimal, ByVal Original_Dto_Por_PP As Decimal, ByVal Original_Importe_Dto_PP As Decimal, ByVal Original_Financiacion_Por As Decimal, ByVal Original_Importe_Financiacion As Decimal, ByVal Original_Base_1 As Decimal, ByVal Original_Base_2 As Decimal, ByVal Original_Base_3 As Decimal, ByVal Original_Base_4 As Decimal, ByVal Original_Base_5 As Decimal, ByVal Original_IVA_Por_1 As Decimal, ByVal Original_IVA_Por_2 As Decimal, ByVal Original_IVA_Por_3 As Decimal, ByVal Original_IVA_Por_4 As Decimal, ByVal Original_IVA_Por_5 As Decimal, ByVal Original_Cuota_1 As Decimal, ByVal Original_Cuota_2 As Decimal, ByVal Original_Cuota_3 As Decimal, ByVal Original_Cuota_4 As Decimal, ByVal Original_Cuota_5 As Decimal, ByVal Original_RE_Por_1 As Decimal, ByVal Original_RE_Por_2 As Decimal, ByVal Original_RE_Por_3 As Decimal, ByVal Original_RE_Por_4 As Decimal, ByVal Original_RE_Por_5 As Decimal, ByVal Original_RE_1 As Decimal, ByVal Original_RE_2 As Decimal, ByVal Original_RE_3 As Decimal, ByVal Original_RE_4 As Decimal, ByVal Original_RE_5 As Decimal, ByVal Original_Traspa_Comunic As Boolean, ByVal Original_Fecha_Trasp_Com As Date, ByVal Original_Nombre_Proveedor As String, ByVal Original_Factura_Pagada As Boolean, ByVal Original_Importe_Pendiente As Decimal, ByVal Original_FechaModifTotales As Date) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_N_FRA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Cod_Proveedor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha_FRA_Prov,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Recepcion,Date)
            If (Original_N_FRA_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_N_FRA_Proveedor")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_N_FRA_Proveedor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Forma_De_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Total_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Total_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Total_RE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Total_Factura,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Importe_Total,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Dto_Por,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Importe_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Dto_Por_PP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Importe_Dto_PP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Financiacion_Por,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Importe_Financiacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Base_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Base_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Base_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Base_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Base_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_IVA_Por_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_IVA_Por_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_IVA_Por_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_IVA_Por_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_IVA_Por_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Cuota_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Cuota_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Cuota_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Cuota_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Cuota_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_RE_Por_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_RE_Por_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_RE_Por_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_RE_Por_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_RE_Por_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_RE_1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_RE_2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_RE_3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_RE_4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_RE_5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Traspa_Comunic,Boolean)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Fecha_Trasp_Com,Date)
            If (Original_Nombre_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Proveedor")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Nombre_Proveedor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Factura_Pagada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Importe_Pendiente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_FechaModifTotales,Date)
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
        Public Overloads Overridable Function Update(ByVal Serie As String, ByVal N_FRA As Decimal, ByVal Cod_Proveedor As Decimal, ByVal Fecha_FRA_Prov As Date, ByVal Fecha_Recepcion As Date, ByVal N_FRA_Proveedor As String, ByVal Forma_De_Pago As Decimal, ByVal Total_Base As Decimal, ByVal Total_IVA As Decimal, ByVal Total_RE As Decimal, ByVal Total_Factura As Decimal, ByVal Importe_Total As Decimal, ByVal Dto_Por As Decimal, ByVal Importe_Dto As Decimal, ByVal Dto_Por_PP As Decimal, ByVal Importe_Dto_PP As Decimal, ByVal Financiacion_Por As Decimal, ByVal Importe_Financiacion As Decimal, ByVal Base_1 As Decimal, ByVal Base_2 As Decimal, ByVal Base_3 As Decimal, ByVal Base_4 As Decimal, ByVal Base_5 As Decimal, ByVal IVA_Por_1 As Decimal, ByVal IVA_Por_2 As Decimal, ByVal IVA_Por_3 As Decimal, ByVal IVA_Por_4 As Decimal, ByVal IVA_Por_5 As Decimal, ByVal Cuota_1 As Decimal, ByVal Cuota_2 As Decimal, ByVal Cuota_3 As Decimal, ByVal Cuota_4 As Decimal, ByVal Cuota_5 As Decimal, ByVal RE_Por_1 As Decimal, ByVal RE_Por_2 As Decimal, ByVal RE_Por_3 As Decimal, ByVal RE_Por_4 As Decimal, ByVal RE_Por_5 As Decimal, ByVal RE_1 As Decimal, ByVal RE_2 As Decimal, ByVal RE_3 As Decimal, ByVal RE_4 As Decimal, ByVal RE_5 As Decimal, ByVal Traspa_Comunic As Boolean, ByVal Fecha_Trasp_Com As Date, ByVal Nombre_Proveedor As String, ByVal Factura_Pagada As Boolean, ByVal Importe_Pendiente As Decimal, ByVal FechaModifTotales As Date, ByVal Original_Serie As String, ByVal Original_N_FRA As Decimal, ByVal Original_Cod_Proveedor As Decimal, ByVal Original_Fecha_FRA_Prov As Date, ByVal Original_Fecha_Recepcion As Date, ByVal Original_N_FRA_Proveedor As String, ByVal Original_Forma_De_Pago As Decimal, ByVal Original_Total_Base As Decimal, ByVal Original_Total_IVA As Decimal, ByVal Original_Total_RE As Decimal, ByVal Original_Total_Factura As Decimal, ByVal Original_Importe_Total As Decimal, ByVal Original_Dto_Por As Decimal, ByVal Original_Importe_Dto As Decimal, ByVal Original_Dto_Por_PP As Decimal, ByVal Original_Importe_Dto_PP As Decimal, ByVal Original_Financiacion_Por As Decimal, ByVal Original_Importe_Financiacion As Decimal, ByVal Original_Base_1 As Decimal, ByVal Original_Base_2 As Decimal, ByVal Original_Base_3 As Decimal, ByVal Original_Base_4 As Decimal, ByVal Original_Base_5 As Decimal, ByVal Original_IVA_Por_1 As Decimal, ByVal Original_IVA_Por_2 As Decimal, ByVal Original_IVA_Por_3 As Decimal, ByVal Original_IVA_Por_4 As Decimal, ByVal Original_IVA_Por_5 As Decimal, ByVal Original_Cuota_1 As Decimal, ByVal Original_Cuota_2 As Decimal, ByVal Original_Cuota_3 As Decimal, ByVal Original_Cuota_4 As Decimal, ByVal Original_Cuota_5 As Decimal, ByVal Original_RE_Por_1 As Decimal, ByVal Original_RE_Por_2 As Decimal, ByVal Original_RE_Por_3 As Decimal, ByVal Original_RE_Por_4 As Decimal, ByVal Original_RE_Por_5 As Decimal, ByVal Original_RE_1 As Decimal, ByVal Original_RE_2 As Decimal, ByVal Original_RE_3 As Decimal, ByVal Original_RE_4 As Decimal, ByVal Original_RE_5 As Decimal, ByVal Original_Traspa_Comunic As Boolean, ByVal Original_Fecha_Trasp_Com As Date, ByVal Original_Nombre_Proveedor As String, ByVal Original_Factura_Pagada As Boolean, ByVal Original_Importe_Pendiente As Decimal, ByVal Original_FechaModifTotales As Date) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(N_FRA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cod_Proveedor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha_FRA_Prov,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Recepcion,Date)
            If (N_FRA_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("N_FRA_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(N_FRA_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Forma_De_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Total_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Total_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Total_RE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Total_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Importe_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Dto_Por,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Importe_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Dto_Por_PP,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Importe_Dto_PP,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Financiacion_Por,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Importe_Financiacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Base_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Base_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Base_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Base_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Base_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(IVA_Por_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(IVA_Por_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(IVA_Por_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(IVA_Por_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(IVA_Por_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Cuota_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Cuota_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Cuota_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Cuota_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Cuota_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(RE_Por_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(RE_Por_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(RE_Por_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(RE_Por_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(RE_Por_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(RE_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(RE_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(RE_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(RE_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(RE_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Traspa_Comunic,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Fecha_Trasp_Com,Date)
            If (Nombre_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Nombre_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Factura_Pagada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Importe_Pendiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(FechaModifTotales,Date)
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_N_FRA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Cod_Proveedor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Fecha_FRA_Prov,Date)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Fecha_Recepcion,Date)
            If (Original_N_FRA_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_N_FRA_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_N_FRA_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Forma_De_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Total_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Total_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Total_RE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Total_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Importe_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Dto_Por,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Importe_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Dto_Por_PP,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Importe_Dto_PP,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Financiacion_Por,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Importe_Financiacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Base_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Base_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Base_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Base_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Base_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_IVA_Por_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_IVA_Por_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_IVA_Por_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_IVA_Por_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_IVA_Por_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Cuota_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Cuota_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Cuota_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Cuota_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Cuota_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_RE_Por_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_RE_Por_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_RE_Por_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_RE_Por_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_RE_Por_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_RE_1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_RE_2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_RE_3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_RE_4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_RE_5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Traspa_Comunic,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Fecha_Trasp_Com,Date)
            If (Original_Nombre_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Nombre_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Factura_Pagada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Importe_Pendiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_FechaModifTotales,Date)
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
        Public Overloads Overridable Function Update(ByVal Cod_Proveedor As Decimal, ByVal Fecha_FRA_Prov As Date, ByVal Fecha_Recepcion As Date, ByVal N_FRA_Proveedor As String, ByVal Forma_De_Pago As Decimal, ByVal Total_Base As Decimal, ByVal Total_IVA As Decimal, ByVal Total_RE As Decimal, ByVal Total_Factura As Decimal, ByVal Importe_Total As Decimal, ByVal Dto_Por As Decimal, ByVal Importe_Dto As Decimal, ByVal Dto_Por_PP As Decimal, ByVal Importe_Dto_PP As Decimal, ByVal Financiacion_Por As Decimal, ByVal Importe_Financiacion As Decimal, ByVal Base_1 As Decimal, ByVal Base_2 As Decimal, ByVal Base_3 As Decimal, ByVal Base_4 As Decimal, ByVal Base_5 As Decimal, ByVal IVA_Por_1 As Decimal, ByVal IVA_Por_2 As Decimal, ByVal IVA_Por_3 As Decimal, ByVal IVA_Por_4 As Decimal, ByVal IVA_Por_5 As Decimal, ByVal Cuota_1 As Decimal, ByVal Cuota_2 As Decimal, ByVal Cuota_3 As Decimal, ByVal Cuota_4 As Decimal, ByVal Cuota_5 As Decimal, ByVal RE_Por_1 As Decimal, ByVal RE_Por_2 As Decimal, ByVal RE_Por_3 As Decimal, ByVal RE_Por_4 As Decimal, ByVal RE_Por_5 As Decimal, ByVal RE_1 As Decimal, ByVal RE_2 As Decimal, ByVal RE_3 As Decimal, ByVal RE_4 As Decimal, ByVal RE_5 As Decimal, ByVal Traspa_Comunic As Boolean, ByVal Fecha_Trasp_Com As Date, ByVal Nombre_Proveedor As String, ByVal Factura_Pagada As Boolean, ByVal Importe_Pendiente As Decimal, ByVal FechaModifTotales As Date, ByVal Original_Serie As String, ByVal Original_N_FRA As Decimal, ByVal Original_Cod_Proveedor As Decimal, ByVal Original_Fecha_FRA_Prov As Date, ByVal Original_Fecha_Recepcion As Date, ByVal Original_N_FRA_Proveedor As String, ByVal Original_Forma_De_Pago As Decimal, ByVal Original_Total_Base As Decimal, ByVal Original_Total_IVA As Decimal, ByVal Original_Total_RE As Decimal, ByVal Original_Total_Factura As Decimal, ByVal Original_Importe_Total As Decimal, ByVal Original_Dto_Por As Decimal, ByVal Original_Importe_Dto As Decimal, ByVal Original_Dto_Por_PP As Decimal, ByVal Original_Importe_Dto_PP As Decimal, ByVal Original_Financiacion_Por As Decimal, ByVal Original_Importe_Financiacion As Decimal, ByVal Original_Base_1 As Decimal, ByVal Original_Base_2 As Decimal, ByVal Original_Base_3 As Decimal, ByVal Original_Base_4 As Decimal, ByVal Original_Base_5 As Decimal, ByVal Original_IVA_Por_1 As Decimal, ByVal Original_IVA_Por_2 As Decimal, ByVal Original_IVA_Por_3 As Decimal, ByVal Original_IVA_Por_4 As Decimal, ByVal Original_IVA_Por_5 As Decimal, ByVal Original_Cuota_1 As Decimal, ByVal Original_Cuota_2 As Decimal, ByVal Original_Cuota_3 As Decimal, ByVal Original_Cuota_4 As Decimal, ByVal Original_Cuota_5 As Decimal, ByVal Original_RE_Por_1 As Decimal, ByVal Original_RE_Por_2 As Decimal, ByVal Original_RE_Por_3 As Decimal, ByVal Original_RE_Por_4 As Decimal, ByVal Original_RE_Por_5 As Decimal, ByVal Original_RE_1 As Decimal, ByVal Original_RE_2 As Decimal, ByVal Original_RE_3 As Decimal, ByVal Original_RE_4 As Decimal, ByVal Original_RE_5 As Decimal, ByVal Original_Traspa_Comunic As Boolean, ByVal Original_Fecha_Trasp_Com As Date, ByVal Original_Nombre_Proveedor As String, ByVal Original_Factura_Pagada As Boolean, ByVal Original_Importe_Pendiente As Decimal, ByVal Original_FechaModifTotales As Date) As Integer
            Return Me.Update(Original_Serie, Original_N_FRA, Cod_Proveedor, Fecha_FRA_Prov, Fecha_Recepcion, N_FRA_Proveedor, Forma_De_Pago, Total_Base, Total_IVA, Total_RE, Total_Factura, Importe_Total, Dto_Por, Importe_Dto, Dto_Por_PP, Importe_Dto_PP, Financiacion_Por, Importe_Financiacion, Base_1, Base_2, Base_3, Base_4, Base_5, IVA_Por_1, IVA_Por_2, IVA_Por_3, IVA_Por_4, IVA_Por_5, Cuota_1, Cuota_2, Cuota_3, Cuota_4, Cuota_5, RE_Por_1, RE_Por_2, RE_Por_3, RE_Por_4, RE_Por_5, RE_1, RE_2, RE_3, RE_4, RE_5, Traspa_Comunic, Fecha_Trasp_Com, Nombre_Proveedor, Factura_Pagada, Importe_Pendiente, FechaModifTotales, Original_Serie, Original_N_FRA, Original_Cod_Proveedor, Original_Fecha_FRA_Prov, Original_Fecha_Recepcion, Original_N_FRA_Proveedor, Original_Forma_De_Pago, Original_Total_Base, Original_Total_IVA, Original_Total_RE, Original_Total_Factura, Original_Importe_Total, Original_Dto_Por, Original_Importe_Dto, Original_Dto_Por_PP, Original_Importe_Dto_PP, Original_Financiacion_Por, Original_Importe_Financiacion, Original_Base_1, Original_Base_2, Original_Base_3, Original_Base_4, Original_Base_5, Original_IVA_Por_1, Original_IVA_Por_2, Original_IVA_Por_3, Original_IVA_Por_4, Original_IVA_Por_5, Original_Cuota_1, Original_Cuota_2, Original_Cuota_3, Original_Cuota_4, Original_Cuota_5, Original_RE_Por_1, Original_RE_Por_2, Original_RE_Por_3, Original_RE_Por_4, Original_RE_Por_5, Original_RE_1, Original_RE_2, Original_RE_3, Original_RE_4, Original_RE_5, Original_Traspa_Comunic, Original_Fecha_Trasp_Com, Original_Nombre_Proveedor, Original_Factura_Pagada, Original_Importe_Pendiente, Original_FechaModifTotales)
        End Function
    End Class
    
End Namespace
