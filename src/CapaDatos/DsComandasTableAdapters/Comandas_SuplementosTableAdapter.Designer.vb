Namespace DsComandasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Comandas_SuplementosTableAdapter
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
            tableMapping.DataSetTable = "Comandas_Suplementos"
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Salon_Barra", "Salon_Barra")
            tableMapping.ColumnMappings.Add("Numero_Referencia", "Numero_Referencia")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Linea_Comandas", "Linea_Comandas")
            tableMapping.ColumnMappings.Add("Tipo_Desglose", "Tipo_Desglose")
            tableMapping.ColumnMappings.Add("Linea_Desglose", "Linea_Desglose")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("PLU", "PLU")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Total_Linea", "Total_Linea")
            tableMapping.ColumnMappings.Add("Departamento", "Departamento")
            tableMapping.ColumnMappings.Add("Departamento_Principal", "Departamento_Principal")
            tableMapping.ColumnMappings.Add("Descripcion_Modificada", "Descripcion_Modificada")
            tableMapping.ColumnMappings.Add("Descripcion_Ticket", "Descripcion_Ticket")
            tableMapping.ColumnMappings.Add("Descripcion_Display", "Descripcion_Display")
            tableMapping.ColumnMappings.Add("Descripcion_Cocina", "Descripcion_Cocina")
            tableMapping.ColumnMappings.Add("Codigo_IVA", "Codigo_IVA")
            tableMapping.ColumnMappings.Add("IVA", "IVA")
            tableMapping.ColumnMappings.Add("Invitacion", "Invitacion")
            tableMapping.ColumnMappings.Add("Personal", "Personal")
            tableMapping.ColumnMappings.Add("Regalo", "Regalo")
            tableMapping.ColumnMappings.Add("Precio_Teorico_Venta", "Precio_Teorico_Venta")
            tableMapping.ColumnMappings.Add("Precio_Sin_Invita", "Precio_Sin_Invita")
            tableMapping.ColumnMappings.Add("PMC", "PMC")
            tableMapping.ColumnMappings.Add("UPC", "UPC")
            tableMapping.ColumnMappings.Add("Numero_Proporcion", "Numero_Proporcion")
            tableMapping.ColumnMappings.Add("Uds_Proporcion", "Uds_Proporcion")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion", "PLU_Descontar_Proporcion")
            tableMapping.ColumnMappings.Add("Imp_Aux", "Imp_Aux")
            tableMapping.ColumnMappings.Add("Nivel_Impresion", "Nivel_Impresion")
            tableMapping.ColumnMappings.Add("Uds_Impre_Cocina", "Uds_Impre_Cocina")
            tableMapping.ColumnMappings.Add("Suplemento_De_Menu", "Suplemento_De_Menu")
            tableMapping.ColumnMappings.Add("Puntos_Regalo", "Puntos_Regalo")
            tableMapping.ColumnMappings.Add("Tipo_Vip", "Tipo_Vip")
            tableMapping.ColumnMappings.Add("GUID_Item", "GUID_Item")
            tableMapping.ColumnMappings.Add("Es_Proporcion", "Es_Proporcion")
            tableMapping.ColumnMappings.Add("Comprobante_Emitido", "Comprobante_Emitido")
            tableMapping.ColumnMappings.Add("Linea_Aparcada", "Linea_Aparcada")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Comandas_Suplementos] WHERE (([Tipo] = @Original_Tipo) AND ([Salon_B"& _ 
                "arra] = @Original_Salon_Barra) AND ([Numero_Referencia] = @Original_Numero_Refer"& _ 
                "encia) AND ([Terminal] = @Original_Terminal) AND ([Linea_Comandas] = @Original_L"& _ 
                "inea_Comandas) AND ([Tipo_Desglose] = @Original_Tipo_Desglose) AND ([Linea_Desgl"& _ 
                "ose] = @Original_Linea_Desglose) AND ([Linea] = @Original_Linea) AND ([PLU] = @Or"& _ 
                "iginal_PLU) AND ([Descripcion] = @Original_Descripcion) AND ([Unidades] = @Origi"& _ 
                "nal_Unidades) AND ([Precio] = @Original_Precio) AND ([Total_Linea] = @Original_T"& _ 
                "otal_Linea) AND ([Departamento] = @Original_Departamento) AND ([Departamento_Pri"& _ 
                "ncipal] = @Original_Departamento_Principal) AND ([Descripcion_Modificada] = @Orig"& _ 
                "inal_Descripcion_Modificada) AND ([Descripcion_Ticket] = @Original_Descripcion_T"& _ 
                "icket) AND ([Descripcion_Display] = @Original_Descripcion_Display) AND ([Descrip"& _ 
                "cion_Cocina] = @Original_Descripcion_Cocina) AND ([Codigo_IVA] = @Original_Codig"& _ 
                "o_IVA) AND ([IVA] = @Original_IVA) AND ([Invitacion] = @Original_Invitacion) AND "& _ 
                "([Personal] = @Original_Personal) AND ([Regalo] = @Original_Regalo) AND ([Precio_"& _ 
                "Teorico_Venta] = @Original_Precio_Teorico_Venta) AND ([Precio_Sin_Invita] = @Ori"& _ 
                "ginal_Precio_Sin_Invita) AND ([PMC] = @Original_PMC) AND ([UPC] = @Original_UPC)"& _ 
                " AND ([Numero_Proporcion] = @Original_Numero_Proporcion) AND ([Uds_Proporcion] ="& _ 
                " @Original_Uds_Proporcion) AND ([PLU_Descontar_Proporcion] = @Original_PLU_Desco"& _ 
                "ntar_Proporcion) AND ([Imp_Aux] = @Original_Imp_Aux) AND ([Nivel_Impresion] = @O"& _ 
                "riginal_Nivel_Impresion) AND ([Uds_Impre_Cocina] = @Original_Uds_Impre_Cocina) A"& _ 
                "ND ([Suplemento_De_Menu] = @Original_Suplemento_De_Menu) AND ([Puntos_Regalo] = "& _ 
                "@Original_Puntos_Regalo) AND ([Tipo_Vip] = @Original_Tipo_Vip) AND ([GUID_Item] "& _ 
                "= @Original_GUID_Item) AND ([Es_Proporcion] = @Original_Es_Proporcion) AND ([Com"& _ 
                "probante_Emitido] = @Original_Comprobante_Emitido) AND ([Linea_Aparcada] = @Orig"& _ 
                "inal_Linea_Aparcada))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Barra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Referencia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Comandas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento_Principal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento_Principal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Modificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modificada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_IVA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Teorico_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Teorico_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Sin_Invita", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Sin_Invita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Numero_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Descontar_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aux", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nivel_Impresion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Nivel_Impresion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Impre_Cocina", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento_De_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento_De_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Regalo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Puntos_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Vip", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Vip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Es_Proporcion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Comandas_Suplementos] ([Tipo], [Salon_Barra], [Numero_Referencia], ["& _ 
                "Terminal], [Linea_Comandas], [Tipo_Desglose], [Linea_Desglose], [Linea], [PLU], ["& _ 
                "Descripcion], [Unidades], [Precio], [Total_Linea], [Departamento], [Departamento"& _ 
                "_Principal], [Descripcion_Modificada], [Descripcion_Ticket], [Descripcion_Displa"& _ 
                "y], [Descripcion_Cocina], [Codigo_IVA], [IVA], [Invitacion], [Personal], [Regalo"& _ 
                "], [Precio_Teorico_Venta], [Precio_Sin_Invita], [PMC], [UPC], [Numero_Proporcion"& _ 
                "], [Uds_Proporcion], [PLU_Descontar_Proporcion], [Imp_Aux], [Nivel_Impresion], ["& _ 
                "Uds_Impre_Cocina], [Suplemento_De_Menu], [Puntos_Regalo], [Tipo_Vip], [GUID_Item"& _ 
                "], [Es_Proporcion], [Comprobante_Emitido], [Linea_Aparcada]) VALUES (@Tipo, @Sal"& _ 
                "on_Barra, @Numero_Referencia, @Terminal, @Linea_Comandas, @Tipo_Desglose, @Linea"& _ 
                "_Desglose, @Linea, @PLU, @Descripcion, @Unidades, @Precio, @Total_Linea, @Depart"& _ 
                "amento, @Departamento_Principal, @Descripcion_Modificada, @Descripcion_Ticket, @D"& _ 
                "escripcion_Display, @Descripcion_Cocina, @Codigo_IVA, @IVA, @Invitacion, @Person"& _ 
                "al, @Regalo, @Precio_Teorico_Venta, @Precio_Sin_Invita, @PMC, @UPC, @Numero_Prop"& _ 
                "orcion, @Uds_Proporcion, @PLU_Descontar_Proporcion, @Imp_Aux, @Nivel_Impresion, "& _ 
                "@Uds_Impre_Cocina, @Suplemento_De_Menu, @Puntos_Regalo, @Tipo_Vip, @GUID_Item, @"& _ 
                "Es_Proporcion, @Comprobante_Emitido, @Linea_Aparcada);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Tipo, Salo"& _ 
                "n_Barra, Numero_Referencia, Terminal, Linea_Comandas, Tipo_Desglose, Linea_Desgl"& _ 
                "ose, Linea, PLU, Descripcion, Unidades, Precio, Total_Linea, Departamento, Depar"& _ 
                "tamento_Principal, Descripcion_Modificada, Descripcion_Ticket, Descripcion_Displa"& _ 
                "y, Descripcion_Cocina, Codigo_IVA, IVA, Invitacion, Personal, Regalo, Precio_Teo"& _ 
                "rico_Venta, Precio_Sin_Invita, PMC, UPC, Numero_Proporcion, Uds_Proporcion, PLU_"& _ 
                "Descontar_Proporcion, Imp_Aux, Nivel_Impresion, Uds_Impre_Cocina, Suplemento_De_"& _ 
                "Menu, Puntos_Regalo, Tipo_Vip, GUID_Item, Es_Proporcion, Comprobante_Emitido, Li"& _ 
                "nea_Aparcada FROM Comandas_Suplementos WHERE (Linea = @Linea) AND (Linea_Comanda"& _ 
                "s = @Linea_Comandas) AND (Linea_Desglose = @Linea_Desglose) AND (Numero_Referenc"& _ 
                "ia = @Numero_Referencia) AND (Salon_Barra = @Salon_Barra) AND (Terminal = @Termi"& _ 
                "nal) AND (Tipo = @Tipo) AND (Tipo_Desglose = @Tipo_Desglose)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Barra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Referencia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Comandas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento_Principal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento_Principal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Modificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modificada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_IVA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Teorico_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Teorico_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Sin_Invita", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Sin_Invita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Numero_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Descontar_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aux", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nivel_Impresion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Nivel_Impresion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Impre_Cocina", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento_De_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento_De_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Regalo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Puntos_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Vip", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Vip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Es_Proporcion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Comandas_Suplementos] SET [Tipo] = @Tipo, [Salon_Barra] = @Salon_Barra, ["& _ 
                "Numero_Referencia] = @Numero_Referencia, [Terminal] = @Terminal, [Linea_Comandas"& _ 
                "] = @Linea_Comandas, [Tipo_Desglose] = @Tipo_Desglose, [Linea_Desglose] = @Linea"& _ 
                "_Desglose, [Linea] = @Linea, [PLU] = @PLU, [Descripcion] = @Descripcion, [Unidad"& _ 
                "es] = @Unidades, [Precio] = @Precio, [Total_Linea] = @Total_Linea, [Departamento"& _ 
                "] = @Departamento, [Departamento_Principal] = @Departamento_Principal, [Descripc"& _ 
                "ion_Modificada] = @Descripcion_Modificada, [Descripcion_Ticket] = @Descripcion_Ti"& _ 
                "cket, [Descripcion_Display] = @Descripcion_Display, [Descripcion_Cocina] = @Descr"& _ 
                "ipcion_Cocina, [Codigo_IVA] = @Codigo_IVA, [IVA] = @IVA, [Invitacion] = @Invitaci"& _ 
                "on, [Personal] = @Personal, [Regalo] = @Regalo, [Precio_Teorico_Venta] = @Precio"& _ 
                "_Teorico_Venta, [Precio_Sin_Invita] = @Precio_Sin_Invita, [PMC] = @PMC, [UPC] = "& _ 
                "@UPC, [Numero_Proporcion] = @Numero_Proporcion, [Uds_Proporcion] = @Uds_Proporci"& _ 
                "on, [PLU_Descontar_Proporcion] = @PLU_Descontar_Proporcion, [Imp_Aux] = @Imp_Aux"& _ 
                ", [Nivel_Impresion] = @Nivel_Impresion, [Uds_Impre_Cocina] = @Uds_Impre_Cocina, ["& _ 
                "Suplemento_De_Menu] = @Suplemento_De_Menu, [Puntos_Regalo] = @Puntos_Regalo, [Ti"& _ 
                "po_Vip] = @Tipo_Vip, [GUID_Item] = @GUID_Item, [Es_Proporcion] = @Es_Proporcion,"& _ 
                " [Comprobante_Emitido] = @Comprobante_Emitido, [Linea_Aparcada] = @Linea_Aparcad"& _ 
                "a WHERE (([Tipo] = @Original_Tipo) AND ([Salon_Barra] = @Original_Salon_Barra) A"& _ 
                "ND ([Numero_Referencia] = @Original_Numero_Referencia) AND ([Terminal] = @Origin"& _ 
                "al_Terminal) AND ([Linea_Comandas] = @Original_Linea_Comandas) AND ([Tipo_Desglo"& _ 
                "se] = @Original_Tipo_Desglose) AND ([Linea_Desglose] = @Original_Linea_Desglose)"& _ 
                " AND ([Linea] = @Original_Linea) AND ([PLU] = @Original_PLU) AND ([Descripcion] ="& _ 
                " @Original_Descripcion) AND ([Unidades] = @Original_Unidades) AND ([Precio] = @O"& _ 
                "riginal_Precio) AND ([Total_Linea] = @Original_Total_Linea) AND ([Departamento] "& _ 
                "= @Original_Departamento) AND ([Departamento_Principal] = @Original_Departamento"& _ 
                "_Principal) AND ([Descripcion_Modificada] = @Original_Descripcion_Modificada) AN"& _ 
                "D ([Descripcion_Ticket] = @Original_Descripcion_Ticket) AND ([Descripcion_Displa"& _ 
                "y] = @Original_Descripcion_Display) AND ([Descripcion_Cocina] = @Original_Descri"& _ 
                "pcion_Cocina) AND ([Codigo_IVA] = @Original_Codigo_IVA) AND ([IVA] = @Original_I"& _ 
                "VA) AND ([Invitacion] = @Original_Invitacion) AND ([Personal] = @Original_Persona"& _ 
                "l) AND ([Regalo] = @Original_Regalo) AND ([Precio_Teorico_Venta] = @Original_Prec"& _ 
                "io_Teorico_Venta) AND ([Precio_Sin_Invita] = @Original_Precio_Sin_Invita) AND (["& _ 
                "PMC] = @Original_PMC) AND ([UPC] = @Original_UPC) AND ([Numero_Proporcion] = @Or"& _ 
                "iginal_Numero_Proporcion) AND ([Uds_Proporcion] = @Original_Uds_Proporcion) AND "& _ 
                "([PLU_Descontar_Proporcion] = @Original_PLU_Descontar_Proporcion) AND ([Imp_Aux]"& _ 
                " = @Original_Imp_Aux) AND ([Nivel_Impresion] = @Original_Nivel_Impresion) AND (["& _ 
                "Uds_Impre_Cocina] = @Original_Uds_Impre_Cocina) AND ([Suplemento_De_Menu] = @Ori"& _ 
                "ginal_Suplemento_De_Menu) AND ([Puntos_Regalo] = @Original_Puntos_Regalo) AND (["& _ 
                "Tipo_Vip] = @Original_Tipo_Vip) AND ([GUID_Item] = @Original_GUID_Item) AND ([Es"& _ 
                "_Proporcion] = @Original_Es_Proporcion) AND ([Comprobante_Emitido] = @Original_C"& _ 
                "omprobante_Emitido) AND ([Linea_Aparcada] = @Original_Linea_Aparcada));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comandas, Tipo_Desglose, Li"& _ 
                "nea_Desglose, Linea, PLU, Descripcion, Unidades, Precio, Total_Linea, Departamen"& _ 
                "to, Departamento_Principal, Descripcion_Modificada, Descripcion_Ticket, Descripc"& _ 
                "ion_Display, Descripcion_Cocina, Codigo_IVA, IVA, Invitacion, Personal, Regalo, "& _ 
                "Precio_Teorico_Venta, Precio_Sin_Invita, PMC, UPC, Numero_Proporcion, Uds_Propor"& _ 
                "cion, PLU_Descontar_Proporcion, Imp_Aux, Nivel_Impresion, Uds_Impre_Cocina, Supl"& _ 
                "emento_De_Menu, Puntos_Regalo, Tipo_Vip, GUID_Item, Es_Proporcion, Comprobante_E"& _ 
                "mitido, Linea_Aparcada FROM Comandas_Suplementos WHERE (Linea = @Linea) AND (Lin"& _ 
                "ea_Comandas = @Linea_Comandas) AND (Linea_Desglose = @Linea_Desglose) AND (Numer"& _ 
                "o_Referencia = @Numero_Referencia) AND (Salon_Barra = @Salon_Barra) AND (Termina"& _ 
                "l = @Terminal) AND (Tipo = @Tipo) AND (Tipo_Desglose = @Tipo_Desglose)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Barra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Referencia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Comandas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento_Principal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento_Principal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Modificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modificada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_IVA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Teorico_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Teorico_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Sin_Invita", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Sin_Invita", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Numero_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Descontar_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aux", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nivel_Impresion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Nivel_Impresion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Impre_Cocina", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento_De_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento_De_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Regalo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Puntos_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Vip", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Vip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Es_Proporcion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Barra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Referencia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Comandas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento_Principal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento_Principal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Modificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Modificada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Display", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_IVA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Teorico_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Teorico_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Sin_Invita", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Sin_Invita", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Numero_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Descontar_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aux", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nivel_Impresion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Nivel_Impresion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Impre_Cocina", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento_De_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento_De_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Regalo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Puntos_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Vip", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Vip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Es_Proporcion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comandas, Ti"& _ 
                "po_Desglose, Linea_Desglose, Linea, PLU, Descripcion, Unidades, Precio, Total_Li"& _ 
                "nea, Departamento, Departamento_Principal, Descripcion_Modificada, Descripcion_T"& _ 
                "icket, Descripcion_Display, Descripcion_Cocina, Codigo_IVA, IVA, Invitacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "     Personal, Regalo, Precio_Teorico_Venta, Precio_Sin_Invita, PMC, UPC, Numero_Pro"& _ 
                "porcion, Uds_Proporcion, PLU_Descontar_Proporcion, Imp_Aux, Nivel_Impresion, Uds"& _ 
                "_Impre_Cocina, Suplemento_De_Menu, Puntos_Regalo, Tipo_Vip, GUID_Item, Es_Propor"& _ 
                "cion, Comprobante_Emitido, Linea_Aparcada"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM           Comandas_Suplementos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsComandas.Comandas_SuplementosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsComandas.Comandas_SuplementosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsComandas.Comandas_SuplementosDataTable = New DsComandas.Comandas_SuplementosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsComandas.Comandas_SuplementosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsComandas) As Integer
            Return Me.Adapter.Update(dataSet, "Comandas_Suplementos")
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
                    ByVal Original_Tipo As Integer,  _
                    ByVal Original_Salon_Barra As Decimal,  _
                    ByVal Original_Numero_Referencia As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Linea_Comandas As Decimal,  _
                    ByVal Original_Tipo_Desglose As Decimal,  _
                    ByVal Original_Linea_Desglose As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_PLU As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Unidades As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Total_Linea As Decimal,  _
                    ByVal Original_Departamento As Decimal,  _
                    ByVal Original_Departamento_Principal As Decimal,  _
                    ByVal Original_Descripcion_Modificada As Boolean,  _
                    ByVal Original_Descripcion_Ticket As String,  _
                    ByVal Original_Descripcion_Display As String,  _
                    ByVal Original_Descripcion_Cocina As String,  _
                    ByVal Original_Codigo_IVA As Decimal,  _
                    ByVal Original_IVA As Decimal,  _
                    ByVal Original_Invitacion As Boolean,  _
                    ByVal Original_Personal As Boolean,  _
                    ByVal Original_Regalo As Boolean,  _
                    ByVal Original_Precio_Teorico_Venta As Decimal,  _
                    ByVal Original_Precio_Sin_Invita As Decimal,  _
                    ByVal Original_PMC As Decimal,  _
                    ByVal Original_UPC As Decimal,  _
                    ByVal Original_Numero_Proporcion As Decimal,  _
                    ByVal Original_Uds_Proporcion As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion As Decimal,  _
                    ByVal Original_Imp_Aux As String,  _
                    ByVal Original_Nivel_Impresion As Decimal,  _
                    ByVal Original_Uds_Impre_Cocina As Decimal,  _
                    ByVal Original_Suplemento_De_Menu As Boolean,  _
                    ByVal Original_Puntos_Regalo As Decimal,  _
                    ByVal Original_Tipo_Vip As Decimal,  _
                    ByVal Original_GUID_Item() As Byte,  _
                    ByVal Original_Es_Proporcion As Boolean,  _
                    ByVal Original_Comprobante_Emitido As Boolean,  _
                    ByVal Original_Linea_Aparcada As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Tipo,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Numero_Referencia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Linea_Comandas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Tipo_Desglose,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Linea_Desglose,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Total_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Departamento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Departamento_Principal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Descripcion_Modificada,Boolean)
            If (Original_Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ticket")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Descripcion_Ticket,String)
            End If
            If (Original_Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Display")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Descripcion_Display,String)
            End If
            If (Original_Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Cocina")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Descripcion_Cocina,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Codigo_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Invitacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Regalo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Precio_Teorico_Venta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Precio_Sin_Invita,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_PMC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_UPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Numero_Proporcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Uds_Proporcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_PLU_Descontar_Proporcion,Decimal)
            If (Original_Imp_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Imp_Aux")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Imp_Aux,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Nivel_Impresion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Uds_Impre_Cocina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Suplemento_De_Menu,Boolean)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Puntos_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Tipo_Vip,Decimal)
            If (Original_GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Item")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_GUID_Item,Byte())
            End If
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Es_Proporcion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Linea_Aparcada,Boolean)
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
                    ByVal Tipo As Integer,  _
                    ByVal Salon_Barra As Decimal,  _
                    ByVal Numero_Referencia As Decimal,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Linea_Comandas As Decimal,  _
                    ByVal Tipo_Desglose As Decimal,  _
                    ByVal Linea_Desglose As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Total_Linea As Decimal,  _
                    ByVal Departamento As Decimal,  _
                    ByVal Departamento_Principal As Decimal,  _
                    ByVal Descripcion_Modificada As Boolean,  _
                    ByVal Descripcion_Ticket As String,  _
                    ByVal Descripcion_Display As String,  _
                    ByVal Descripcion_Cocina As String,  _
                    ByVal Codigo_IVA As Decimal,  _
                    ByVal IVA As Decimal,  _
                    ByVal Invitacion As Boolean,  _
                    ByVal Personal As Boolean,  _
                    ByVal Regalo As Boolean,  _
                    ByVal Precio_Teorico_Venta As Decimal,  _
                    ByVal Precio_Sin_Invita As Decimal,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal,  _
                    ByVal Numero_Proporcion As Decimal,  _
                    ByVal Uds_Proporcion As Decimal,  _
                    ByVal PLU_Descontar_Proporcion As Decimal,  _
                    ByVal Imp_Aux As String,  _
                    ByVal Nivel_Impresion As Decimal,  _
                    ByVal Uds_Impre_Cocina As Decimal,  _
                    ByVal Suplemento_De_Menu As Boolean,  _
                    ByVal Puntos_Regalo As Decimal,  _
                    ByVal Tipo_Vip As Decimal,  _
                    ByVal GUID_Item() As Byte,  _
                    ByVal Es_Proporcion As Boolean,  _
                    ByVal Comprobante_Emitido As Boolean,  _
                    ByVal Linea_Aparcada As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Tipo,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Numero_Referencia,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Linea_Comandas,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Tipo_Desglose,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Linea_Desglose,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Total_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Departamento,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Departamento_Principal,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Descripcion_Modificada,Boolean)
            If (Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ticket")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Descripcion_Ticket,String)
            End If
            If (Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Display")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Descripcion_Display,String)
            End If
            If (Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Cocina")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Descripcion_Cocina,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Codigo_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Invitacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Regalo,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Precio_Teorico_Venta,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Precio_Sin_Invita,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Numero_Proporcion,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Uds_Proporcion,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(PLU_Descontar_Proporcion,Decimal)
            If (Imp_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Imp_Aux")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Imp_Aux,String)
            End If
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Nivel_Impresion,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Uds_Impre_Cocina,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Suplemento_De_Menu,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Puntos_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Tipo_Vip,Decimal)
            If (GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Item")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(GUID_Item,Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Es_Proporcion,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Linea_Aparcada,Boolean)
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
                    ByVal Tipo As Integer,  _
                    ByVal Salon_Barra As Decimal,  _
                    ByVal Numero_Referencia As Decimal,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Linea_Comandas As Decimal,  _
                    ByVal Tipo_Desglose As Decimal,  _
                    ByVal Linea_Desglose As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Total_Linea As Decimal,  _
                    ByVal Departamento As Decimal,  _
                    ByVal Departamento_Principal As Decimal,  _
                    ByVal Descripcion_Modificada As Boolean,  _
                    ByVal Descripcion_Ticket As String,  _
                    ByVal Descripcion_Display As String,  _
                    ByVal Descripcion_Cocina As String,  _
                    ByVal Codigo_IVA As Decimal,  _
                    ByVal IVA As Decimal,  _
                    ByVal Invitacion As Boolean,  _
                    ByVal Personal As Boolean,  _
                    ByVal Regalo As Boolean,  _
                    ByVal Precio_Teorico_Venta As Decimal,  _
                    ByVal Precio_Sin_Invita As Decimal,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal,  _
                    ByVal Numero_Proporcion As Decimal,  _
                    ByVal Uds_Proporcion As Decimal,  _
                    ByVal PLU_Descontar_Proporcion As Decimal,  _
                    ByVal Imp_Aux As String,  _
                    ByVal Nivel_Impresion As Decimal,  _
                    ByVal Uds_Impre_Cocina As Decimal,  _
                    ByVal Suplemento_De_Menu As Boolean,  _
                    ByVal Puntos_Regalo As Decimal,  _
                    ByVal Tipo_Vip As Decimal,  _
                    ByVal GUID_Item() As Byte,  _
                    ByVal Es_Proporcion As Boolean,  _
                    ByVal Comprobante_Emitido As Boolean,  _
                    ByVal Linea_Aparcada As Boolean,  _
                    ByVal Original_Tipo As Integer,  _
                    ByVal Original_Salon_Barra As Decimal,  _
                    ByVal Original_Numero_Referencia As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Linea_Comandas As Decimal,  _
                    ByVal Original_Tipo_Desglose As Decimal,  _
                    ByVal Original_Linea_Desglose As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_PLU As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Unidades As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Total_Linea As Decimal,  _
                    ByVal Original_Departamento As Decimal,  _
                    ByVal Original_Departamento_Principal As Decimal,  _
                    ByVal Original_Descripcion_Modificada As Boolean,  _
                    ByVal Original_Descripcion_Ticket As String,  _
                    ByVal Original_Descripcion_Display As String,  _
                    ByVal Original_Descripcion_Cocina As String,  _
                    ByVal Original_Codigo_IVA As Decimal,  _
                    ByVal Original_IVA As Decimal,  _
                    ByVal Original_Invitacion As Boolean,  _
                    ByVal Original_Personal As Boolean,  _
                    ByVal Original_Regalo As Boolean,  _
                    ByVal Original_Precio_Teorico_Venta As Decimal,  _
                    ByVal Original_Precio_Sin_Invita As Decimal,  _
                    ByVal Original_PMC As Decimal,  _
                    ByVal Original_UPC As Decimal,  _
                    ByVal Original_Numero_Proporcion As Decimal,  _
                    ByVal Original_Uds_Proporcion As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion As Decimal,  _
                    ByVal Original_Imp_Aux As String,  _
                    ByVal Original_Nivel_Impresion As Decimal,  _
                    ByVal Original_Uds_Impre_Cocina As Decimal,  _
                    ByVal Original_Suplemento_De_Menu As Boolean,  _
                    ByVal Original_Puntos_Regalo As Decimal,  _
                    ByVal Original_Tipo_Vip As Decimal,  _
                    ByVal Original_GUID_Item() As Byte,  _
                    ByVal Original_Es_Proporcion As Boolean,  _
                    ByVal Original_Comprobante_Emitido As Boolean,  _
                    ByVal Original_Linea_Aparcada As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Numero_Referencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Linea_Comandas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Tipo_Desglose,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Linea_Desglose,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Total_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Departamento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Departamento_Principal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Descripcion_Modificada,Boolean)
            If (Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ticket")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Descripcion_Ticket,String)
            End If
            If (Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Descripcion_Display,String)
            End If
            If (Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Cocina")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Descripcion_Cocina,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Codigo_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Invitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Precio_Teorico_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Precio_Sin_Invita,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Numero_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Uds_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(PLU_Descontar_Proporcion,Decimal)
            If (Imp_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Imp_Aux")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Imp_Aux,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Nivel_Impresion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Uds_Impre_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Suplemento_De_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Tipo_Vip,Decimal)
            If (GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Item")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(GUID_Item,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Es_Proporcion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Linea_Aparcada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Numero_Referencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Linea_Comandas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Tipo_Desglose,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Linea_Desglose,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Total_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Departamento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Departamento_Principal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Descripcion_Modificada,Boolean)
            If (Original_Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ticket")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Descripcion_Ticket,String)
            End If
            If (Original_Descripcion_Display Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Display")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Descripcion_Display,String)
            End If
            If (Original_Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Cocina")
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Descripcion_Cocina,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Codigo_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Invitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Precio_Teorico_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Precio_Sin_Invita,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Numero_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Uds_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_PLU_Descontar_Proporcion,Decimal)
            If (Original_Imp_Aux Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Imp_Aux")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Imp_Aux,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Nivel_Impresion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Uds_Impre_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Suplemento_De_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Tipo_Vip,Decimal)
            If (Original_GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Item")
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_GUID_Item,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Es_Proporcion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Linea_Aparcada,Boolean)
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
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Total_Linea As Decimal,  _
                    ByVal Departamento As Decimal,  _
                    ByVal Departamento_Principal As Decimal,  _
                    ByVal Descripcion_Modificada As Boolean,  _
                    ByVal Descripcion_Ticket As String,  _
                    ByVal Descripcion_Display As String,  _
                    ByVal Descripcion_Cocina As String,  _
                    ByVal Codigo_IVA As Decimal,  _
                    ByVal IVA As Decimal,  _
                    ByVal Invitacion As Boolean,  _
                    ByVal Personal As Boolean,  _
                    ByVal Regalo As Boolean,  _
                    ByVal Precio_Teorico_Venta As Decimal,  _
                    ByVal Precio_Sin_Invita As Decimal,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal,  _
                    ByVal Numero_Proporcion As Decimal,  _
                    ByVal Uds_Proporcion As Decimal,  _
                    ByVal PLU_Descontar_Proporcion As Decimal,  _
                    ByVal Imp_Aux As String,  _
                    ByVal Nivel_Impresion As Decimal,  _
                    ByVal Uds_Impre_Cocina As Decimal,  _
                    ByVal Suplemento_De_Menu As Boolean,  _
                    ByVal Puntos_Regalo As Decimal,  _
                    ByVal Tipo_Vip As Decimal,  _
                    ByVal GUID_Item() As Byte,  _
                    ByVal Es_Proporcion As Boolean,  _
                    ByVal Comprobante_Emitido As Boolean,  _
                    ByVal Linea_Aparcada As Boolean,  _
                    ByVal Original_Tipo As Integer,  _
                    ByVal Original_Salon_Barra As Decimal,  _
                    ByVal Original_Numero_Referencia As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Linea_Comandas As Decimal,  _
                    ByVal Original_Tipo_Desglose As Decimal,  _
                    ByVal Original_Linea_Desglose As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_PLU As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Unidades As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Total_Linea As Decimal,  _
                    ByVal Original_Departamento As Decimal,  _
                    ByVal Original_Departamento_Principal As Decimal,  _
                    ByVal Original_Descripcion_Modificada As Boolean,  _
                    ByVal Original_Descripcion_Ticket As String,  _
                    ByVal Original_Descripcion_Display As String,  _
                    ByVal Original_Descripcion_Cocina As String,  _
                    ByVal Original_Codigo_IVA As Decimal,  _
                    ByVal Original_IVA As Decimal,  _
                    ByVal Original_Invitacion As Boolean,  _
                    ByVal Original_Personal As Boolean,  _
                    ByVal Original_Regalo As Boolean,  _
                    ByVal Original_Precio_Teorico_Venta As Decimal,  _
                    ByVal Original_Precio_Sin_Invita As Decimal,  _
                    ByVal Original_PMC As Decimal,  _
                    ByVal Original_UPC As Decimal,  _
                    ByVal Original_Numero_Proporcion As Decimal,  _
                    ByVal Original_Uds_Proporcion As Decimal,  _
                    ByVal Original_PLU_Descontar_Proporcion As Decimal,  _
                    ByVal Original_Imp_Aux As String,  _
                    ByVal Original_Nivel_Impresion As Decimal,  _
                    ByVal Original_Uds_Impre_Cocina As Decimal,  _
                    ByVal Original_Suplemento_De_Menu As Boolean,  _
                    ByVal Original_Puntos_Regalo As Decimal,  _
                    ByVal Original_Tipo_Vip As Decimal,  _
                    ByVal Original_GUID_Item() As Byte,  _
                    ByVal Original_Es_Proporcion As Boolean,  _
                    ByVal Original_Comprobante_Emitido As Boolean,  _
                    ByVal Original_Linea_Aparcada As Boolean) As Integer
            Return Me.Update(Original_Tipo, Original_Salon_Barra, Original_Numero_Referencia, Original_Terminal, Original_Linea_Comandas, Original_Tipo_Desglose, Original_Linea_Desglose, Original_Linea, PLU, Descripcion, Unidades, Precio, Total_Linea, Departamento, Departamento_Principal, Descripcion_Modificada, Descripcion_Ticket, Descripcion_Display, Descripcion_Cocina, Codigo_IVA, IVA, Invitacion, Personal, Regalo, Precio_Teorico_Venta, Precio_Sin_Invita, PMC, UPC, Numero_Proporcion, Uds_Proporcion, PLU_Descontar_Proporcion, Imp_Aux, Nivel_Impresion, Uds_Impre_Cocina, Suplemento_De_Menu, Puntos_Regalo, Tipo_Vip, GUID_Item, Es_Proporcion, Comprobante_Emitido, Linea_Aparcada, Original_Tipo, Original_Salon_Barra, Original_Numero_Referencia, Original_Terminal, Original_Linea_Comandas, Original_Tipo_Desglose, Original_Linea_Desglose, Original_Linea, Original_PLU, Original_Descripcion, Original_Unidades, Original_Precio, Original_Total_Linea, Original_Departamento, Original_Departamento_Principal, Original_Descripcion_Modificada, Original_Descripcion_Ticket, Original_Descripcion_Display, Original_Descripcion_Cocina, Original_Codigo_IVA, Original_IVA, Original_Invitacion, Original_Personal, Original_Regalo, Original_Precio_Teorico_Venta, Original_Precio_Sin_Invita, Original_PMC, Original_UPC, Original_Numero_Proporcion, Original_Uds_Proporcion, Original_PLU_Descontar_Proporcion, Original_Imp_Aux, Original_Nivel_Impresion, Original_Uds_Impre_Cocina, Original_Suplemento_De_Menu, Original_Puntos_Regalo, Original_Tipo_Vip, Original_GUID_Item, Original_Es_Proporcion, Original_Comprobante_Emitido, Original_Linea_Aparcada)
        End Function
    End Class
    
End Namespace
