Namespace DsFacturasGestionTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FacturasVenta_VtoTableAdapter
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
            tableMapping.DataSetTable = "FacturasVenta_Vto"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Num_Factura", "Num_Factura")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Recibo", "Recibo")
            tableMapping.ColumnMappings.Add("Medio_De_Cobro", "Medio_De_Cobro")
            tableMapping.ColumnMappings.Add("Desc_MedioCobro", "Desc_MedioCobro")
            tableMapping.ColumnMappings.Add("Num_Remesa", "Num_Remesa")
            tableMapping.ColumnMappings.Add("Pagado", "Pagado")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("Fecha_Pago", "Fecha_Pago")
            tableMapping.ColumnMappings.Add("Devolucion", "Devolucion")
            tableMapping.ColumnMappings.Add("Comentario_Devolucion", "Comentario_Devolucion")
            tableMapping.ColumnMappings.Add("Cobro_Desde_Tpv", "Cobro_Desde_Tpv")
            tableMapping.ColumnMappings.Add("Forma_Pago", "Forma_Pago")
            tableMapping.ColumnMappings.Add("Desc_Forma_Pago", "Desc_Forma_Pago")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Recibo_Impreso", "Recibo_Impreso")
            tableMapping.ColumnMappings.Add("Cuenta_Bancaria", "Cuenta_Bancaria")
            tableMapping.ColumnMappings.Add("Referencia", "Referencia")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FacturasVenta_Vto] WHERE (([Serie] = @Original_Serie) AND ([Num_Fac"& _ 
                "tura] = @Original_Num_Factura) AND ([Linea] = @Original_Linea) AND ([Fecha] = @O"& _ 
                "riginal_Fecha) AND ([Importe] = @Original_Importe) AND ([Recibo] = @Original_Rec"& _ 
                "ibo) AND ([Medio_De_Cobro] = @Original_Medio_De_Cobro) AND ([Desc_MedioCobro] = "& _ 
                "@Original_Desc_MedioCobro) AND ([Num_Remesa] = @Original_Num_Remesa) AND ([Pagado"& _ 
                "] = @Original_Pagado) AND ([Codigo_Cliente] = @Original_Codigo_Cliente) AND ([Fe"& _ 
                "cha_Pago] = @Original_Fecha_Pago) AND ([Comentario_Devolucion] = @Original_Comen"& _ 
                "tario_Devolucion) AND ([Devolucion] = @Original_Devolucion) AND ([Cobro_Desde_Tp"& _ 
                "v] = @Original_Cobro_Desde_Tpv) AND ([Desc_Forma_Pago] = @Original_Desc_Forma_Pa"& _ 
                "go) AND ([Forma_Pago] = @Original_Forma_Pago) AND ([Terminal] = @Original_Termin"& _ 
                "al) AND ([Recibo_Impreso] = @Original_Recibo_Impreso) AND ([Cuenta_Bancaria] = @O"& _ 
                "riginal_Cuenta_Bancaria) AND ([Referencia] = @Original_Referencia))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Medio_De_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_De_Cobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_MedioCobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_MedioCobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pagado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Devolucion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Devolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Devolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cobro_Desde_Tpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cobro_Desde_Tpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Forma_Pago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo_Impreso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Impreso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Bancaria", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FacturasVenta_Vto] ([Serie], [Num_Factura], [Linea], [Fecha], [Impo"& _ 
                "rte], [Recibo], [Medio_De_Cobro], [Desc_MedioCobro], [Num_Remesa], [Pagado], [Co"& _ 
                "digo_Cliente], [Fecha_Pago], [Comentario_Devolucion], [Devolucion], [Cobro_Desde"& _ 
                "_Tpv], [Desc_Forma_Pago], [Forma_Pago], [Terminal], [Recibo_Impreso], [Cuenta_Ba"& _ 
                "ncaria], [Referencia]) VALUES (@Serie, @Num_Factura, @Linea, @Fecha, @Importe, @"& _ 
                "Recibo, @Medio_De_Cobro, @Desc_MedioCobro, @Num_Remesa, @Pagado, @Codigo_Cliente"& _ 
                ", @Fecha_Pago, @Comentario_Devolucion, @Devolucion, @Cobro_Desde_Tpv, @Desc_Form"& _ 
                "a_Pago, @Forma_Pago, @Terminal, @Recibo_Impreso, @Cuenta_Bancaria, @Referencia);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Num_Factura,"& _ 
                " Linea, Fecha, Importe, Recibo, Medio_De_Cobro, Desc_MedioCobro, Num_Remesa, Pag"& _ 
                "ado, Codigo_Cliente, Fecha_Pago, Comentario_Devolucion, Devolucion, Cobro_Desde_"& _ 
                "Tpv, Desc_Forma_Pago, Forma_Pago, Terminal, Recibo_Impreso, Cuenta_Bancaria, Ref"& _ 
                "erencia FROM FacturasVenta_Vto WHERE (Linea = @Linea) AND (Num_Factura = @Num_Fa"& _ 
                "ctura) AND (Serie = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medio_De_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_De_Cobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_MedioCobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_MedioCobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pagado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Devolucion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cobro_Desde_Tpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cobro_Desde_Tpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Forma_Pago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo_Impreso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Impreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Bancaria", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FacturasVenta_Vto] SET [Serie] = @Serie, [Num_Factura] = @Num_Factura, ["& _ 
                "Linea] = @Linea, [Fecha] = @Fecha, [Importe] = @Importe, [Recibo] = @Recibo, [Me"& _ 
                "dio_De_Cobro] = @Medio_De_Cobro, [Desc_MedioCobro] = @Desc_MedioCobro, [Num_Reme"& _ 
                "sa] = @Num_Remesa, [Pagado] = @Pagado, [Codigo_Cliente] = @Codigo_Cliente, [Fech"& _ 
                "a_Pago] = @Fecha_Pago, [Comentario_Devolucion] = @Comentario_Devolucion, [Devolu"& _ 
                "cion] = @Devolucion, [Cobro_Desde_Tpv] = @Cobro_Desde_Tpv, [Desc_Forma_Pago] = @"& _ 
                "Desc_Forma_Pago, [Forma_Pago] = @Forma_Pago, [Terminal] = @Terminal, [Recibo_Imp"& _ 
                "reso] = @Recibo_Impreso, [Cuenta_Bancaria] = @Cuenta_Bancaria, [Referencia] = @R"& _ 
                "eferencia WHERE (([Serie] = @Original_Serie) AND ([Num_Factura] = @Original_Num_"& _ 
                "Factura) AND ([Linea] = @Original_Linea) AND ([Fecha] = @Original_Fecha) AND ([I"& _ 
                "mporte] = @Original_Importe) AND ([Recibo] = @Original_Recibo) AND ([Medio_De_Co"& _ 
                "bro] = @Original_Medio_De_Cobro) AND ([Desc_MedioCobro] = @Original_Desc_MedioCo"& _ 
                "bro) AND ([Num_Remesa] = @Original_Num_Remesa) AND ([Pagado] = @Original_Pagado)"& _ 
                " AND ([Codigo_Cliente] = @Original_Codigo_Cliente) AND ([Fecha_Pago] = @Original"& _ 
                "_Fecha_Pago) AND ([Comentario_Devolucion] = @Original_Comentario_Devolucion) AND"& _ 
                " ([Devolucion] = @Original_Devolucion) AND ([Cobro_Desde_Tpv] = @Original_Cobro_D"& _ 
                "esde_Tpv) AND ([Desc_Forma_Pago] = @Original_Desc_Forma_Pago) AND ([Forma_Pago] "& _ 
                "= @Original_Forma_Pago) AND ([Terminal] = @Original_Terminal) AND ([Recibo_Impre"& _ 
                "so] = @Original_Recibo_Impreso) AND ([Cuenta_Bancaria] = @Original_Cuenta_Bancari"& _ 
                "a) AND ([Referencia] = @Original_Referencia));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, N"& _ 
                "um_Factura, Linea, Fecha, Importe, Recibo, Medio_De_Cobro, Desc_MedioCobro, Num_"& _ 
                "Remesa, Pagado, Codigo_Cliente, Fecha_Pago, Comentario_Devolucion, Devolucion, C"& _ 
                "obro_Desde_Tpv, Desc_Forma_Pago, Forma_Pago, Terminal, Recibo_Impreso, Cuenta_Ba"& _ 
                "ncaria, Referencia FROM FacturasVenta_Vto WHERE (Linea = @Linea) AND (Num_Factur"& _ 
                "a = @Num_Factura) AND (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medio_De_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_De_Cobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_MedioCobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_MedioCobro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pagado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Devolucion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cobro_Desde_Tpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cobro_Desde_Tpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Forma_Pago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo_Impreso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Impreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Bancaria", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Medio_De_Cobro", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Medio_De_Cobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_MedioCobro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_MedioCobro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pagado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Devolucion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Devolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Devolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cobro_Desde_Tpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cobro_Desde_Tpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Forma_Pago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo_Impreso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Impreso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Bancaria", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_GestionConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Serie, Num_Factura, Linea, Fecha, Importe, Recibo, Medio_De_Cobro,"& _ 
                " Desc_MedioCobro, Num_Remesa, Pagado, Codigo_Cliente, Fecha_Pago, Comentario_Dev"& _ 
                "olucion, Devolucion, Cobro_Desde_Tpv, Desc_Forma_Pago, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Fo"& _ 
                "rma_Pago, Terminal, Recibo_Impreso, Cuenta_Bancaria, Referencia"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            FacturasV"& _ 
                "enta_Vto"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturasGestion.FacturasVenta_VtoDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFacturasGestion.FacturasVenta_VtoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFacturasGestion.FacturasVenta_VtoDataTable = New DsFacturasGestion.FacturasVenta_VtoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFacturasGestion.FacturasVenta_VtoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFacturasGestion) As Integer
            Return Me.Adapter.Update(dataSet, "FacturasVenta_Vto")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_Recibo As Boolean, ByVal Original_Medio_De_Cobro As Decimal, ByVal Original_Desc_MedioCobro As String, ByVal Original_Num_Remesa As Decimal, ByVal Original_Pagado As Boolean, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Fecha_Pago As Date, ByVal Original_Comentario_Devolucion As String, ByVal Original_Devolucion As Boolean, ByVal Original_Cobro_Desde_Tpv As Boolean, ByVal Original_Desc_Forma_Pago As String, ByVal Original_Forma_Pago As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Recibo_Impreso As Boolean, ByVal Original_Cuenta_Bancaria As String, ByVal Original_Referencia As String) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Num_Factura,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Recibo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Medio_De_Cobro,Decimal)
            If (Original_Desc_MedioCobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_MedioCobro")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Desc_MedioCobro,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Num_Remesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Pagado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Fecha_Pago,Date)
            If (Original_Comentario_Devolucion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Devolucion")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Comentario_Devolucion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Devolucion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Cobro_Desde_Tpv,Boolean)
            If (Original_Desc_Forma_Pago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Forma_Pago")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Desc_Forma_Pago,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Recibo_Impreso,Boolean)
            If (Original_Cuenta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_Bancaria")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Cuenta_Bancaria,String)
            End If
            If (Original_Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Referencia,String)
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
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal Num_Factura As Decimal, ByVal Linea As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Recibo As Boolean, ByVal Medio_De_Cobro As Decimal, ByVal Desc_MedioCobro As String, ByVal Num_Remesa As Decimal, ByVal Pagado As Boolean, ByVal Codigo_Cliente As Decimal, ByVal Fecha_Pago As Date, ByVal Comentario_Devolucion As String, ByVal Devolucion As Boolean, ByVal Cobro_Desde_Tpv As Boolean, ByVal Desc_Forma_Pago As String, ByVal Forma_Pago As Decimal, ByVal Terminal As Decimal, ByVal Recibo_Impreso As Boolean, ByVal Cuenta_Bancaria As String, ByVal Referencia As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Num_Factura,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Recibo,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Medio_De_Cobro,Decimal)
            If (Desc_MedioCobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_MedioCobro")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Desc_MedioCobro,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Num_Remesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Pagado,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Fecha_Pago,Date)
            If (Comentario_Devolucion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Devolucion")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Comentario_Devolucion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Devolucion,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Cobro_Desde_Tpv,Boolean)
            If (Desc_Forma_Pago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Forma_Pago")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Desc_Forma_Pago,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Recibo_Impreso,Boolean)
            If (Cuenta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_Bancaria")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Cuenta_Bancaria,String)
            End If
            If (Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Referencia,String)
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
        Public Overloads Overridable Function Update(ByVal Serie As String, ByVal Num_Factura As Decimal, ByVal Linea As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Recibo As Boolean, ByVal Medio_De_Cobro As Decimal, ByVal Desc_MedioCobro As String, ByVal Num_Remesa As Decimal, ByVal Pagado As Boolean, ByVal Codigo_Cliente As Decimal, ByVal Fecha_Pago As Date, ByVal Comentario_Devolucion As String, ByVal Devolucion As Boolean, ByVal Cobro_Desde_Tpv As Boolean, ByVal Desc_Forma_Pago As String, ByVal Forma_Pago As Decimal, ByVal Terminal As Decimal, ByVal Recibo_Impreso As Boolean, ByVal Cuenta_Bancaria As String, ByVal Referencia As String, ByVal Original_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_Recibo As Boolean, ByVal Original_Medio_De_Cobro As Decimal, ByVal Original_Desc_MedioCobro As String, ByVal Original_Num_Remesa As Decimal, ByVal Original_Pagado As Boolean, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Fecha_Pago As Date, ByVal Original_Comentario_Devolucion As String, ByVal Original_Devolucion As Boolean, ByVal Original_Cobro_Desde_Tpv As Boolean, ByVal Original_Desc_Forma_Pago As String, ByVal Original_Forma_Pago As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Recibo_Impreso As Boolean, ByVal Original_Cuenta_Bancaria As String, ByVal Original_Referencia As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Num_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Recibo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Medio_De_Cobro,Decimal)
            If (Desc_MedioCobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_MedioCobro")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Desc_MedioCobro,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Num_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Pagado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Fecha_Pago,Date)
            If (Comentario_Devolucion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Devolucion")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Comentario_Devolucion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Devolucion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Cobro_Desde_Tpv,Boolean)
            If (Desc_Forma_Pago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Forma_Pago")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Desc_Forma_Pago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Recibo_Impreso,Boolean)
            If (Cuenta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_Bancaria")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Cuenta_Bancaria,String)
            End If
            If (Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Referencia,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Num_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Recibo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Medio_De_Cobro,Decimal)
            If (Original_Desc_MedioCobro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_MedioCobro")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Desc_MedioCobro,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Num_Remesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Pagado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Codigo_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Fecha_Pago,Date)
            If (Original_Comentario_Devolucion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Devolucion")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Comentario_Devolucion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Devolucion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Cobro_Desde_Tpv,Boolean)
            If (Original_Desc_Forma_Pago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Forma_Pago")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Desc_Forma_Pago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Recibo_Impreso,Boolean)
            If (Original_Cuenta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_Bancaria")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Cuenta_Bancaria,String)
            End If
            If (Original_Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Referencia,String)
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
        Public Overloads Overridable Function Update(ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Recibo As Boolean, ByVal Medio_De_Cobro As Decimal, ByVal Desc_MedioCobro As String, ByVal Num_Remesa As Decimal, ByVal Pagado As Boolean, ByVal Codigo_Cliente As Decimal, ByVal Fecha_Pago As Date, ByVal Comentario_Devolucion As String, ByVal Devolucion As Boolean, ByVal Cobro_Desde_Tpv As Boolean, ByVal Desc_Forma_Pago As String, ByVal Forma_Pago As Decimal, ByVal Terminal As Decimal, ByVal Recibo_Impreso As Boolean, ByVal Cuenta_Bancaria As String, ByVal Referencia As String, ByVal Original_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_Recibo As Boolean, ByVal Original_Medio_De_Cobro As Decimal, ByVal Original_Desc_MedioCobro As String, ByVal Original_Num_Remesa As Decimal, ByVal Original_Pagado As Boolean, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Fecha_Pago As Date, ByVal Original_Comentario_Devolucion As String, ByVal Original_Devolucion As Boolean, ByVal Original_Cobro_Desde_Tpv As Boolean, ByVal Original_Desc_Forma_Pago As String, ByVal Original_Forma_Pago As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Recibo_Impreso As Boolean, ByVal Original_Cuenta_Bancaria As String, ByVal Original_Referencia As String) As Integer
            Return Me.Update(Original_Serie, Original_Num_Factura, Original_Linea, Fecha, Importe, Recibo, Medio_De_Cobro, Desc_MedioCobro, Num_Remesa, Pagado, Codigo_Cliente, Fecha_Pago, Comentario_Devolucion, Devolucion, Cobro_Desde_Tpv, Desc_Forma_Pago, Forma_Pago, Terminal, Recibo_Impreso, Cuenta_Bancaria, Referencia, Original_Serie, Original_Num_Factura, Original_Linea, Original_Fecha, Original_Importe, Original_Recibo, Original_Medio_De_Cobro, Original_Desc_MedioCobro, Original_Num_Remesa, Original_Pagado, Original_Codigo_Cliente, Original_Fecha_Pago, Original_Comentario_Devolucion, Original_Devolucion, Original_Cobro_Desde_Tpv, Original_Desc_Forma_Pago, Original_Forma_Pago, Original_Terminal, Original_Recibo_Impreso, Original_Cuenta_Bancaria, Original_Referencia)
        End Function
    End Class
    
End Namespace
