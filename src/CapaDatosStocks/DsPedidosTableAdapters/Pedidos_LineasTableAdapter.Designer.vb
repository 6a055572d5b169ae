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
    Public Class Pedidos_LineasTableAdapter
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
            tableMapping.DataSetTable = "Pedidos_Lineas"
            tableMapping.ColumnMappings.Add("Serie_Pedido", "Serie_Pedido")
            tableMapping.ColumnMappings.Add("Cod_Pedido", "Cod_Pedido")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Cod_Articulo", "Cod_Articulo")
            tableMapping.ColumnMappings.Add("Descripcion_Articulo", "Descripcion_Articulo")
            tableMapping.ColumnMappings.Add("Uds", "Uds")
            tableMapping.ColumnMappings.Add("Coeficiente", "Coeficiente")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Dto", "Dto")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("Uds_Regaladas", "Uds_Regaladas")
            tableMapping.ColumnMappings.Add("Cod_IVA", "Cod_IVA")
            tableMapping.ColumnMappings.Add("Por_IVA", "Por_IVA")
            tableMapping.ColumnMappings.Add("Por_RE", "Por_RE")
            tableMapping.ColumnMappings.Add("Uds_Servidas", "Uds_Servidas")
            tableMapping.ColumnMappings.Add("Uds_Pendientes", "Uds_Pendientes")
            tableMapping.ColumnMappings.Add("Uds_Servidas_Regalo", "Uds_Servidas_Regalo")
            tableMapping.ColumnMappings.Add("Uds_Pendientes_Regalo", "Uds_Pendientes_Regalo")
            tableMapping.ColumnMappings.Add("Importe_Servido", "Importe_Servido")
            tableMapping.ColumnMappings.Add("Importe_Pendiente", "Importe_Pendiente")
            tableMapping.ColumnMappings.Add("Indice_Coeficiente", "Indice_Coeficiente")
            tableMapping.ColumnMappings.Add("Lote", "Lote")
            tableMapping.ColumnMappings.Add("Fecha_Lote", "Fecha_Lote")
            tableMapping.ColumnMappings.Add("Fecha_Caducidad", "Fecha_Caducidad")
            tableMapping.ColumnMappings.Add("Articulo_TyC", "Articulo_TyC")
            tableMapping.ColumnMappings.Add("Observaciones", "Observaciones")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Pedidos_Lineas] WHERE (([Serie_Pedido] = @Original_Serie_Pedid"& _ 
                "o) AND ([Cod_Pedido] = @Original_Cod_Pedido) AND ([Linea] = @Original_Linea) AN"& _ 
                "D ([Cod_Articulo] = @Original_Cod_Articulo) AND ([Descripcion_Articulo] = @Orig"& _ 
                "inal_Descripcion_Articulo) AND ([Uds] = @Original_Uds) AND ([Coeficiente] = @Or"& _ 
                "iginal_Coeficiente) AND ([Precio] = @Original_Precio) AND ([Dto] = @Original_Dt"& _ 
                "o) AND ([Total] = @Original_Total) AND ([Uds_Regaladas] = @Original_Uds_Regalada"& _ 
                "s) AND ([Cod_IVA] = @Original_Cod_IVA) AND ([Por_IVA] = @Original_Por_IVA) AND "& _ 
                "([Por_RE] = @Original_Por_RE) AND ([Uds_Servidas] = @Original_Uds_Servidas) AND"& _ 
                " ([Uds_Pendientes] = @Original_Uds_Pendientes) AND ([Uds_Servidas_Regalo] = @Ori"& _ 
                "ginal_Uds_Servidas_Regalo) AND ([Uds_Pendientes_Regalo] = @Original_Uds_Pendient"& _ 
                "es_Regalo) AND ([Importe_Servido] = @Original_Importe_Servido) AND ([Importe_Pen"& _ 
                "diente] = @Original_Importe_Pendiente) AND ([Indice_Coeficiente] = @Original_Ind"& _ 
                "ice_Coeficiente) AND ([Lote] = @Original_Lote) AND ([Fecha_Lote] = @Original_Fec"& _ 
                "ha_Lote) AND ([Fecha_Caducidad] = @Original_Fecha_Caducidad) AND ([Articulo_TyC]"& _ 
                " = @Original_Articulo_TyC) AND ([Observaciones] = @Original_Observaciones))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Regaladas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regaladas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Servidas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Servidas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Pendientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Servidas_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Servidas_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Pendientes_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Servido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Pendiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Lote", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Pedidos_Lineas] ([Serie_Pedido], [Cod_Pedido], [Linea], [Cod_A"& _ 
                "rticulo], [Descripcion_Articulo], [Uds], [Coeficiente], [Precio], [Dto], [Total]"& _ 
                ", [Uds_Regaladas], [Cod_IVA], [Por_IVA], [Por_RE], [Uds_Servidas], [Uds_Pendient"& _ 
                "es], [Uds_Servidas_Regalo], [Uds_Pendientes_Regalo], [Importe_Servido], [Importe"& _ 
                "_Pendiente], [Indice_Coeficiente], [Lote], [Fecha_Lote], [Fecha_Caducidad], [Art"& _ 
                "iculo_TyC], [Observaciones]) VALUES (@Serie_Pedido, @Cod_Pedido, @Linea, @Cod_Ar"& _ 
                "ticulo, @Descripcion_Articulo, @Uds, @Coeficiente, @Precio, @Dto, @Total, @Uds_R"& _ 
                "egaladas, @Cod_IVA, @Por_IVA, @Por_RE, @Uds_Servidas, @Uds_Pendientes, @Uds_Servi"& _ 
                "das_Regalo, @Uds_Pendientes_Regalo, @Importe_Servido, @Importe_Pendiente, @Indic"& _ 
                "e_Coeficiente, @Lote, @Fecha_Lote, @Fecha_Caducidad, @Articulo_TyC, @Observacion"& _ 
                "es);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie_Pedido, Cod_Pedido, Linea, Cod_Articulo, Descripcion_"& _ 
                "Articulo, Uds, Coeficiente, Precio, Dto, Total, Uds_Regaladas, Cod_IVA, Por_IVA"& _ 
                ", Por_RE, Uds_Servidas, Uds_Pendientes, Uds_Servidas_Regalo, Uds_Pendientes_Rega"& _ 
                "lo, Importe_Servido, Importe_Pendiente, Indice_Coeficiente, Lote, Fecha_Lote, Fe"& _ 
                "cha_Caducidad, Articulo_TyC, Observaciones FROM Pedidos_Lineas WHERE (Cod_Pedido"& _ 
                " = @Cod_Pedido) AND (Linea = @Linea) AND (Serie_Pedido = @Serie_Pedido)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Regaladas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regaladas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Servidas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Servidas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Pendientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Servidas_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Servidas_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Pendientes_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Servido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Pendiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Lote", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Pedidos_Lineas] SET [Serie_Pedido] = @Serie_Pedido, [Cod_Pedido] = "& _ 
                "@Cod_Pedido, [Linea] = @Linea, [Cod_Articulo] = @Cod_Articulo, [Descripcion_Arti"& _ 
                "culo] = @Descripcion_Articulo, [Uds] = @Uds, [Coeficiente] = @Coeficiente, [Prec"& _ 
                "io] = @Precio, [Dto] = @Dto, [Total] = @Total, [Uds_Regaladas] = @Uds_Regaladas,"& _ 
                " [Cod_IVA] = @Cod_IVA, [Por_IVA] = @Por_IVA, [Por_RE] = @Por_RE, [Uds_Servidas] "& _ 
                "= @Uds_Servidas, [Uds_Pendientes] = @Uds_Pendientes, [Uds_Servidas_Regalo] = @Ud"& _ 
                "s_Servidas_Regalo, [Uds_Pendientes_Regalo] = @Uds_Pendientes_Regalo, [Importe_Se"& _ 
                "rvido] = @Importe_Servido, [Importe_Pendiente] = @Importe_Pendiente, [Indice_Coef"& _ 
                "iciente] = @Indice_Coeficiente, [Lote] = @Lote, [Fecha_Lote] = @Fecha_Lote, [Fecha"& _ 
                "_Caducidad] = @Fecha_Caducidad, [Articulo_TyC] = @Articulo_TyC, [Observaciones] "& _ 
                "= @Observaciones WHERE (([Serie_Pedido] = @Original_Serie_Pedido) AND ([Cod_Pedi"& _ 
                "do] = @Original_Cod_Pedido) AND ([Linea] = @Original_Linea) AND ([Cod_Articulo] "& _ 
                "= @Original_Cod_Articulo) AND ([Descripcion_Articulo] = @Original_Descripcion_Ar"& _ 
                "ticulo) AND ([Uds] = @Original_Uds) AND ([Coeficiente] = @Original_Coeficiente)"& _ 
                " AND ([Precio] = @Original_Precio) AND ([Dto] = @Original_Dto) AND ([Total] = @O"& _ 
                "riginal_Total) AND ([Uds_Regaladas] = @Original_Uds_Regaladas) AND ([Cod_IVA] = "& _ 
                "@Original_Cod_IVA) AND ([Por_IVA] = @Original_Por_IVA) AND ([Por_RE] = @Origina"& _ 
                "l_Por_RE) AND ([Uds_Servidas] = @Original_Uds_Servidas) AND ([Uds_Pendientes] = "& _ 
                "@Original_Uds_Pendientes) AND ([Uds_Servidas_Regalo] = @Original_Uds_Servidas_Re"& _ 
                "galo) AND ([Uds_Pendientes_Regalo] = @Original_Uds_Pendientes_Regalo) AND ([Impo"& _ 
                "rte_Servido] = @Original_Importe_Servido) AND ([Importe_Pendiente] = @Original_I"& _ 
                "mporte_Pendiente) AND ([Indice_Coeficiente] = @Original_Indice_Coeficiente) AND "& _ 
                "([Lote] = @Original_Lote) AND ([Fecha_Lote] = @Original_Fecha_Lote) AND ([Fecha_"& _ 
                "Caducidad] = @Original_Fecha_Caducidad) AND ([Articulo_TyC] = @Original_Articulo"& _ 
                "_TyC) AND ([Observaciones] = @Original_Observaciones));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Ser"& _ 
                "ie_Pedido, Cod_Pedido, Linea, Cod_Articulo, Descripcion_Articulo, Uds, Coeficien"& _ 
                "te, Precio, Dto, Total, Uds_Regaladas, Cod_IVA, Por_IVA, Por_RE, Uds_Servidas, U"& _ 
                "ds_Pendientes, Uds_Servidas_Regalo, Uds_Pendientes_Regalo, Importe_Servido, Impo"& _ 
                "rte_Pendiente, Indice_Coeficiente, Lote, Fecha_Lote, Fecha_Caducidad, Articulo_T"& _ 
                "yC, Observaciones FROM Pedidos_Lineas WHERE (Cod_Pedido = @Cod_Pedido) AND (Linea"& _ 
                " = @Linea) AND (Serie_Pedido = @Serie_Pedido)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Regaladas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regaladas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Servidas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Servidas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Pendientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Servidas_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Servidas_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Pendientes_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Servido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Pendiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Lote", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Regaladas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regaladas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Servidas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Servidas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Pendientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Servidas_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Servidas_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Pendientes_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Servido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Servido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Pendiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Lote", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Serie_Pedido, Cod_Pedido, Linea, Cod_Articulo, Descripcion_Articulo, Uds, "& _ 
                "Coeficiente, Precio, Dto, Total, Uds_Regaladas, Cod_IVA, Por_IVA, Por_RE, Uds_Se"& _ 
                "rvidas, Uds_Pendientes, Uds_Servidas_Regalo, Uds_Pendientes_Regalo, Importe_Serv"& _ 
                "ido, Importe_Pendiente, Indice_Coeficiente, Lote, Fecha_Lote, Fecha_Caducidad, A"& _ 
                "rticulo_TyC, Observaciones FROM dbo.Pedidos_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPedidos.Pedidos_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPedidos.Pedidos_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPedidos.Pedidos_LineasDataTable = New DsPedidos.Pedidos_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPedidos.Pedidos_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPedidos) As Integer
            Return Me.Adapter.Update(dataSet, "Pedidos_Lineas")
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
                    ByVal Original_Serie_Pedido As String,  _
                    ByVal Original_Cod_Pedido As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Cod_Articulo As Decimal,  _
                    ByVal Original_Descripcion_Articulo As String,  _
                    ByVal Original_Uds As Decimal,  _
                    ByVal Original_Coeficiente As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Dto As Decimal,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_Uds_Regaladas As Decimal,  _
                    ByVal Original_Cod_IVA As Decimal,  _
                    ByVal Original_Por_IVA As Decimal,  _
                    ByVal Original_Por_RE As Decimal,  _
                    ByVal Original_Uds_Servidas As Decimal,  _
                    ByVal Original_Uds_Pendientes As Decimal,  _
                    ByVal Original_Uds_Servidas_Regalo As Decimal,  _
                    ByVal Original_Uds_Pendientes_Regalo As Decimal,  _
                    ByVal Original_Importe_Servido As Decimal,  _
                    ByVal Original_Importe_Pendiente As Decimal,  _
                    ByVal Original_Indice_Coeficiente As Decimal,  _
                    ByVal Original_Lote As String,  _
                    ByVal Original_Fecha_Lote As Date,  _
                    ByVal Original_Fecha_Caducidad As Date,  _
                    ByVal Original_Articulo_TyC As Boolean,  _
                    ByVal Original_Observaciones As String) As Integer
            If (Original_Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Pedido")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie_Pedido,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Cod_Pedido,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Cod_Articulo,Decimal)
            If (Original_Descripcion_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Articulo")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Descripcion_Articulo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Uds,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Coeficiente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Total,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Uds_Regaladas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Cod_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Por_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Por_RE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Uds_Servidas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Uds_Pendientes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Uds_Servidas_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Uds_Pendientes_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Importe_Servido,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Importe_Pendiente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Indice_Coeficiente,Decimal)
            If (Original_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Lote,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Fecha_Lote,Date)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Fecha_Caducidad,Date)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Articulo_TyC,Boolean)
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Observaciones,String)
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
                    ByVal Serie_Pedido As String,  _
                    ByVal Cod_Pedido As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Descripcion_Articulo As String,  _
                    ByVal Uds As Decimal,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Uds_Regaladas As Decimal,  _
                    ByVal Cod_IVA As Decimal,  _
                    ByVal Por_IVA As Decimal,  _
                    ByVal Por_RE As Decimal,  _
                    ByVal Uds_Servidas As Decimal,  _
                    ByVal Uds_Pendientes As Decimal,  _
                    ByVal Uds_Servidas_Regalo As Decimal,  _
                    ByVal Uds_Pendientes_Regalo As Decimal,  _
                    ByVal Importe_Servido As Decimal,  _
                    ByVal Importe_Pendiente As Decimal,  _
                    ByVal Indice_Coeficiente As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Fecha_Lote As Date,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Articulo_TyC As Boolean,  _
                    ByVal Observaciones As String) As Integer
            If (Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Pedido")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie_Pedido,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Cod_Pedido,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Cod_Articulo,Decimal)
            If (Descripcion_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Articulo")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Descripcion_Articulo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Coeficiente,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Total,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Uds_Regaladas,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Cod_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Por_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Por_RE,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Uds_Servidas,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Uds_Pendientes,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Uds_Servidas_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Uds_Pendientes_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Importe_Servido,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Importe_Pendiente,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Indice_Coeficiente,Decimal)
            If (Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Lote,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Fecha_Lote,Date)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Fecha_Caducidad,Date)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Articulo_TyC,Boolean)
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Observaciones,String)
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
                    ByVal Serie_Pedido As String,  _
                    ByVal Cod_Pedido As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Descripcion_Articulo As String,  _
                    ByVal Uds As Decimal,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Uds_Regaladas As Decimal,  _
                    ByVal Cod_IVA As Decimal,  _
                    ByVal Por_IVA As Decimal,  _
                    ByVal Por_RE As Decimal,  _
                    ByVal Uds_Servidas As Decimal,  _
                    ByVal Uds_Pendientes As Decimal,  _
                    ByVal Uds_Servidas_Regalo As Decimal,  _
                    ByVal Uds_Pendientes_Regalo As Decimal,  _
                    ByVal Importe_Servido As Decimal,  _
                    ByVal Importe_Pendiente As Decimal,  _
                    ByVal Indice_Coeficiente As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Fecha_Lote As Date,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Articulo_TyC As Boolean,  _
                    ByVal Observaciones As String,  _
                    ByVal Original_Serie_Pedido As String,  _
                    ByVal Original_Cod_Pedido As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Cod_Articulo As Decimal,  _
                    ByVal Original_Descripcion_Articulo As String,  _
                    ByVal Original_Uds As Decimal,  _
                    ByVal Original_Coeficiente As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Dto As Decimal,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_Uds_Regaladas As Decimal,  _
                    ByVal Original_Cod_IVA As Decimal,  _
                    ByVal Original_Por_IVA As Decimal,  _
                    ByVal Original_Por_RE As Decimal,  _
                    ByVal Original_Uds_Servidas As Decimal,  _
                    ByVal Original_Uds_Pendientes As Decimal,  _
                    ByVal Original_Uds_Servidas_Regalo As Decimal,  _
                    ByVal Original_Uds_Pendientes_Regalo As Decimal,  _
                    ByVal Original_Importe_Servido As Decimal,  _
                    ByVal Original_Importe_Pendiente As Decimal,  _
                    ByVal Original_Indice_Coeficiente As Decimal,  _
                    ByVal Original_Lote As String,  _
                    ByVal Original_Fecha_Lote As Date,  _
                    ByVal Original_Fecha_Caducidad As Date,  _
                    ByVal Original_Articulo_TyC As Boolean,  _
                    ByVal Original_Observaciones As String) As Integer
            If (Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Pedido")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie_Pedido,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Cod_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Cod_Articulo,Decimal)
            If (Descripcion_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Articulo")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Descripcion_Articulo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Coeficiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Uds_Regaladas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Cod_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Por_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Por_RE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Uds_Servidas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Uds_Pendientes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Uds_Servidas_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Uds_Pendientes_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Importe_Servido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Importe_Pendiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Indice_Coeficiente,Decimal)
            If (Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Lote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Fecha_Lote,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Fecha_Caducidad,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Articulo_TyC,Boolean)
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Observaciones,String)
            End If
            If (Original_Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Pedido")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Serie_Pedido,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Cod_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Cod_Articulo,Decimal)
            If (Original_Descripcion_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Articulo")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Descripcion_Articulo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Coeficiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Uds_Regaladas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Cod_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Por_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Por_RE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Uds_Servidas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Uds_Pendientes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Uds_Servidas_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Uds_Pendientes_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Importe_Servido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Importe_Pendiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Indice_Coeficiente,Decimal)
            If (Original_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Lote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Fecha_Lote,Date)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Fecha_Caducidad,Date)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Articulo_TyC,Boolean)
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Observaciones,String)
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
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Descripcion_Articulo As String,  _
                    ByVal Uds As Decimal,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Uds_Regaladas As Decimal,  _
                    ByVal Cod_IVA As Decimal,  _
                    ByVal Por_IVA As Decimal,  _
                    ByVal Por_RE As Decimal,  _
                    ByVal Uds_Servidas As Decimal,  _
                    ByVal Uds_Pendientes As Decimal,  _
                    ByVal Uds_Servidas_Regalo As Decimal,  _
                    ByVal Uds_Pendientes_Regalo As Decimal,  _
                    ByVal Importe_Servido As Decimal,  _
                    ByVal Importe_Pendiente As Decimal,  _
                    ByVal Indice_Coeficiente As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Fecha_Lote As Date,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Articulo_TyC As Boolean,  _
                    ByVal Observaciones As String,  _
                    ByVal Original_Serie_Pedido As String,  _
                    ByVal Original_Cod_Pedido As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Cod_Articulo As Decimal,  _
                    ByVal Original_Descripcion_Articulo As String,  _
                    ByVal Original_Uds As Decimal,  _
                    ByVal Original_Coeficiente As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Dto As Decimal,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_Uds_Regaladas As Decimal,  _
                    ByVal Original_Cod_IVA As Decimal,  _
                    ByVal Original_Por_IVA As Decimal,  _
                    ByVal Original_Por_RE As Decimal,  _
                    ByVal Original_Uds_Servidas As Decimal,  _
                    ByVal Original_Uds_Pendientes As Decimal,  _
                    ByVal Original_Uds_Servidas_Regalo As Decimal,  _
                    ByVal Original_Uds_Pendientes_Regalo As Decimal,  _
                    ByVal Original_Importe_Servido As Decimal,  _
                    ByVal Original_Importe_Pendiente As Decimal,  _
                    ByVal Original_Indice_Coeficiente As Decimal,  _
                    ByVal Original_Lote As String,  _
                    ByVal Original_Fecha_Lote As Date,  _
                    ByVal Original_Fecha_Caducidad As Date,  _
                    ByVal Original_Articulo_TyC As Boolean,  _
                    ByVal Original_Observaciones As String) As Integer
            Return Me.Update(Original_Serie_Pedido, Original_Cod_Pedido, Original_Linea, Cod_Articulo, Descripcion_Articulo, Uds, Coeficiente, Precio, Dto, Total, Uds_Regaladas, Cod_IVA, Por_IVA, Por_RE, Uds_Servidas, Uds_Pendientes, Uds_Servidas_Regalo, Uds_Pendientes_Regalo, Importe_Servido, Importe_Pendiente, Indice_Coeficiente, Lote, Fecha_Lote, Fecha_Caducidad, Articulo_TyC, Observaciones, Original_Serie_Pedido, Original_Cod_Pedido, Original_Linea, Original_Cod_Articulo, Original_Descripcion_Articulo, Original_Uds, Original_Coeficiente, Original_Precio, Original_Dto, Original_Total, Original_Uds_Regaladas, Original_Cod_IVA, Original_Por_IVA, Original_Por_RE, Original_Uds_Servidas, Original_Uds_Pendientes, Original_Uds_Servidas_Regalo, Original_Uds_Pendientes_Regalo, Original_Importe_Servido, Original_Importe_Pendiente, Original_Indice_Coeficiente, Original_Lote, Original_Fecha_Lote, Original_Fecha_Caducidad, Original_Articulo_TyC, Original_Observaciones)
        End Function
    End Class
    
End Namespace
