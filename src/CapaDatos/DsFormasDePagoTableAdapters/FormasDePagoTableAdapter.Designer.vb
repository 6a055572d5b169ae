Namespace DsFormasDePagoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class FormasDePagoTableAdapter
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
            tableMapping.DataSetTable = "FormasDePago"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Num_Vencimientos", "Num_Vencimientos")
            tableMapping.ColumnMappings.Add("Dias_Hasta_Primer_Vencimiento", "Dias_Hasta_Primer_Vencimiento")
            tableMapping.ColumnMappings.Add("Dias_Entre_Vencimientos", "Dias_Entre_Vencimientos")
            tableMapping.ColumnMappings.Add("Dto_Pronto_Pago", "Dto_Pronto_Pago")
            tableMapping.ColumnMappings.Add("Financiacion", "Financiacion")
            tableMapping.ColumnMappings.Add("Dias_Naturales", "Dias_Naturales")
            tableMapping.ColumnMappings.Add("Recibo_Bancario", "Recibo_Bancario")
            tableMapping.ColumnMappings.Add("Sumar_Importe_Aviso_Caja", "Sumar_Importe_Aviso_Caja")
            tableMapping.ColumnMappings.Add("Tipo_FP", "Tipo_FP")
            tableMapping.ColumnMappings.Add("FormaPago_Destino", "FormaPago_Destino")
            tableMapping.ColumnMappings.Add("Activar_Cajon_Portamonedas", "Activar_Cajon_Portamonedas")
            tableMapping.ColumnMappings.Add("Pagos_No_Acumulables", "Pagos_No_Acumulables")
            tableMapping.ColumnMappings.Add("EmitirVencimientos_SinRecibos", "EmitirVencimientos_SinRecibos")
            tableMapping.ColumnMappings.Add("Tipo_Pasarela", "Tipo_Pasarela")
            tableMapping.ColumnMappings.Add("FP_SinCambio", "FP_SinCambio")
            tableMapping.ColumnMappings.Add("Activar_Divisa_Gibraltar", "Activar_Divisa_Gibraltar")
            tableMapping.ColumnMappings.Add("UnaLibra_x_Euros_Gibraltar", "UnaLibra_x_Euros_Gibraltar")
            tableMapping.ColumnMappings.Add("Tipo_Pasarela_Web", "Tipo_Pasarela_Web")
            tableMapping.ColumnMappings.Add("NoAbrirCajon", "NoAbrirCajon")
            tableMapping.ColumnMappings.Add("Transferencia_Bancaria", "Transferencia_Bancaria")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [FormasDePago] WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion"& _ 
                "] = @Original_Descripcion) AND ([Num_Vencimientos] = @Original_Num_Vencimientos)"& _ 
                " AND ([Dias_Hasta_Primer_Vencimiento] = @Original_Dias_Hasta_Primer_Vencimiento)"& _ 
                " AND ([Dias_Entre_Vencimientos] = @Original_Dias_Entre_Vencimientos) AND ([Dto_P"& _ 
                "ronto_Pago] = @Original_Dto_Pronto_Pago) AND ([Financiacion] = @Original_Financi"& _ 
                "acion) AND ([Dias_Naturales] = @Original_Dias_Naturales) AND ([Recibo_Bancario]"& _ 
                " = @Original_Recibo_Bancario) AND ([Sumar_Importe_Aviso_Caja] = @Original_Sumar_"& _ 
                "Importe_Aviso_Caja) AND ([Tipo_FP] = @Original_Tipo_FP) AND ([FormaPago_Destino"& _ 
                "] = @Original_FormaPago_Destino) AND ([Activar_Cajon_Portamonedas] = @Original_A"& _ 
                "ctivar_Cajon_Portamonedas) AND ([Pagos_No_Acumulables] = @Original_Pagos_No_Acum"& _ 
                "ulables) AND ([EmitirVencimientos_SinRecibos] = @Original_EmitirVencimientos_Sin"& _ 
                "Recibos) AND ([Tipo_Pasarela] = @Original_Tipo_Pasarela) AND ([FP_SinCambio] = @"& _ 
                "Original_FP_SinCambio) AND ([Activar_Divisa_Gibraltar] = @Original_Activar_Divisa"& _ 
                "_Gibraltar) AND ([UnaLibra_x_Euros_Gibraltar] = @Original_UnaLibra_x_Euros_Gibra"& _ 
                "ltar) AND ([Tipo_Pasarela_Web] = @Original_Tipo_Pasarela_Web) AND ([NoAbrirCajon"& _ 
                "] = @Original_NoAbrirCajon) AND ([Transferencia_Bancaria] = @Original_Transferen"& _ 
                "cia_Bancaria))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Vencimientos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Vencimientos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Hasta_Primer_Vencimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dias_Hasta_Primer_Vencimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Entre_Vencimientos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dias_Entre_Vencimientos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Pronto_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Pronto_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Financiacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Financiacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Naturales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Naturales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo_Bancario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Bancario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sumar_Importe_Aviso_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sumar_Importe_Aviso_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_FP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_FP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago_Destino", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago_Destino", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Cajon_Portamonedas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Cajon_Portamonedas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pagos_No_Acumulables", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagos_No_Acumulables", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EmitirVencimientos_SinRecibos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmitirVencimientos_SinRecibos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Pasarela", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Tipo_Pasarela", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FP_SinCambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FP_SinCambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Divisa_Gibraltar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Divisa_Gibraltar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnaLibra_x_Euros_Gibraltar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "UnaLibra_x_Euros_Gibraltar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Pasarela_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Pasarela_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoAbrirCajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoAbrirCajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Transferencia_Bancaria", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Bancaria", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [FormasDePago] ([Codigo], [Descripcion], [Num_Vencimientos], [Dias_Ha"& _ 
                "sta_Primer_Vencimiento], [Dias_Entre_Vencimientos], [Dto_Pronto_Pago], [Financia"& _ 
                "cion], [Dias_Naturales], [Recibo_Bancario], [Sumar_Importe_Aviso_Caja], [Tipo_FP]"& _ 
                ", [FormaPago_Destino], [Activar_Cajon_Portamonedas], [Pagos_No_Acumulables], [Em"& _ 
                "itirVencimientos_SinRecibos], [Tipo_Pasarela], [FP_SinCambio], [Activar_Divisa_G"& _ 
                "ibraltar], [UnaLibra_x_Euros_Gibraltar], [Tipo_Pasarela_Web], [NoAbrirCajon], [T"& _ 
                "ransferencia_Bancaria]) VALUES (@Codigo, @Descripcion, @Num_Vencimientos, @Dias_"& _ 
                "Hasta_Primer_Vencimiento, @Dias_Entre_Vencimientos, @Dto_Pronto_Pago, @Financiac"& _ 
                "ion, @Dias_Naturales, @Recibo_Bancario, @Sumar_Importe_Aviso_Caja, @Tipo_FP, @Fo"& _ 
                "rmaPago_Destino, @Activar_Cajon_Portamonedas, @Pagos_No_Acumulables, @EmitirVenc"& _ 
                "imientos_SinRecibos, @Tipo_Pasarela, @FP_SinCambio, @Activar_Divisa_Gibraltar, @"& _ 
                "UnaLibra_x_Euros_Gibraltar, @Tipo_Pasarela_Web, @NoAbrirCajon, @Transferencia_Ba"& _ 
                "ncaria);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Num_Vencimie"& _ 
                "ntos, Dias_Hasta_Primer_Vencimiento, Dias_Entre_Vencimientos, Dto_Pronto_Pago, F"& _ 
                "inanciacion, Dias_Naturales, Recibo_Bancario, Sumar_Importe_Aviso_Caja, Tipo_FP,"& _ 
                " FormaPago_Destino, Activar_Cajon_Portamonedas, Pagos_No_Acumulables, EmitirVenc"& _ 
                "imientos_SinRecibos, Tipo_Pasarela, FP_SinCambio, Activar_Divisa_Gibraltar, UnaL"& _ 
                "ibra_x_Euros_Gibraltar, Tipo_Pasarela_Web, NoAbrirCajon, Transferencia_Bancaria "& _ 
                "FROM FormasDePago WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Vencimientos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Vencimientos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Hasta_Primer_Vencimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dias_Hasta_Primer_Vencimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Entre_Vencimientos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dias_Entre_Vencimientos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Pronto_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Pronto_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Financiacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Financiacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Naturales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Naturales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo_Bancario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Bancario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sumar_Importe_Aviso_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sumar_Importe_Aviso_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_FP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_FP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago_Destino", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago_Destino", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Cajon_Portamonedas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Cajon_Portamonedas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pagos_No_Acumulables", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagos_No_Acumulables", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmitirVencimientos_SinRecibos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmitirVencimientos_SinRecibos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Pasarela", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Tipo_Pasarela", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FP_SinCambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FP_SinCambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Divisa_Gibraltar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Divisa_Gibraltar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnaLibra_x_Euros_Gibraltar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "UnaLibra_x_Euros_Gibraltar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Pasarela_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Pasarela_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoAbrirCajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoAbrirCajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Transferencia_Bancaria", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Bancaria", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [FormasDePago] SET [Codigo] = @Codigo, [Descripcion] = @Descripcion, [Num_"& _ 
                "Vencimientos] = @Num_Vencimientos, [Dias_Hasta_Primer_Vencimiento] = @Dias_Hasta"& _ 
                "_Primer_Vencimiento, [Dias_Entre_Vencimientos] = @Dias_Entre_Vencimientos, [Dto_"& _ 
                "Pronto_Pago] = @Dto_Pronto_Pago, [Financiacion] = @Financiacion, [Dias_Naturales"& _ 
                "] = @Dias_Naturales, [Recibo_Bancario] = @Recibo_Bancario, [Sumar_Importe_Aviso_"& _ 
                "Caja] = @Sumar_Importe_Aviso_Caja, [Tipo_FP] = @Tipo_FP, [FormaPago_Destino] = @"& _ 
                "FormaPago_Destino, [Activar_Cajon_Portamonedas] = @Activar_Cajon_Portamonedas, ["& _ 
                "Pagos_No_Acumulables] = @Pagos_No_Acumulables, [EmitirVencimientos_SinRecibos] ="& _ 
                " @EmitirVencimientos_SinRecibos, [Tipo_Pasarela] = @Tipo_Pasarela, [FP_SinCambio"& _ 
                "] = @FP_SinCambio, [Activar_Divisa_Gibraltar] = @Activar_Divisa_Gibraltar, [UnaL"& _ 
                "ibra_x_Euros_Gibraltar] = @UnaLibra_x_Euros_Gibraltar, [Tipo_Pasarela_Web] = @Ti"& _ 
                "po_Pasarela_Web, [NoAbrirCajon] = @NoAbrirCajon, [Transferencia_Bancaria] = @Tra"& _ 
                "nsferencia_Bancaria WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion] = @O"& _ 
                "riginal_Descripcion) AND ([Num_Vencimientos] = @Original_Num_Vencimientos) AND ("& _ 
                "[Dias_Hasta_Primer_Vencimiento] = @Original_Dias_Hasta_Primer_Vencimiento) AND ("& _ 
                "[Dias_Entre_Vencimientos] = @Original_Dias_Entre_Vencimientos) AND ([Dto_Pronto_"& _ 
                "Pago] = @Original_Dto_Pronto_Pago) AND ([Financiacion] = @Original_Financiacion)"& _ 
                " AND ([Dias_Naturales] = @Original_Dias_Naturales) AND ([Recibo_Bancario] = @Orig"& _ 
                "inal_Recibo_Bancario) AND ([Sumar_Importe_Aviso_Caja] = @Original_Sumar_Importe_A"& _ 
                "viso_Caja) AND ([Tipo_FP] = @Original_Tipo_FP) AND ([FormaPago_Destino] = @Origin"& _ 
                "al_FormaPago_Destino) AND ([Activar_Cajon_Portamonedas] = @Original_Activar_Cajon"& _ 
                "_Portamonedas) AND ([Pagos_No_Acumulables] = @Original_Pagos_No_Acumulables) AND"& _ 
                " ([EmitirVencimientos_SinRecibos] = @Original_EmitirVencimientos_SinRecibos) AND"& _ 
                " ([Tipo_Pasarela] = @Original_Tipo_Pasarela) AND ([FP_SinCambio] = @Original_FP_"& _ 
                "SinCambio) AND ([Activar_Divisa_Gibraltar] = @Original_Activar_Divisa_Gibraltar) "& _ 
                "AND ([UnaLibra_x_Euros_Gibraltar] = @Original_UnaLibra_x_Euros_Gibraltar) AND ([T"& _ 
                "ipo_Pasarela_Web] = @Original_Tipo_Pasarela_Web) AND ([NoAbrirCajon] = @Original_"& _ 
                "NoAbrirCajon) AND ([Transferencia_Bancaria] = @Original_Transferencia_Bancaria))"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Num_Vencimientos, Dias_H"& _ 
                "asta_Primer_Vencimiento, Dias_Entre_Vencimientos, Dto_Pronto_Pago, Financiacion,"& _ 
                " Dias_Naturales, Recibo_Bancario, Sumar_Importe_Aviso_Caja, Tipo_FP, FormaPago_D"& _ 
                "estino, Activar_Cajon_Portamonedas, Pagos_No_Acumulables, EmitirVencimientos_Sin"& _ 
                "Recibos, Tipo_Pasarela, FP_SinCambio, Activar_Divisa_Gibraltar, UnaLibra_x_Euros"& _ 
                "_Gibraltar, Tipo_Pasarela_Web, NoAbrirCajon, Transferencia_Bancaria FROM FormasD"& _ 
                "ePago WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Vencimientos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Vencimientos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Hasta_Primer_Vencimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dias_Hasta_Primer_Vencimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Entre_Vencimientos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dias_Entre_Vencimientos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto_Pronto_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Pronto_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Financiacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Financiacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Naturales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Naturales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo_Bancario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Bancario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sumar_Importe_Aviso_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sumar_Importe_Aviso_Caja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_FP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_FP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago_Destino", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago_Destino", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Cajon_Portamonedas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Cajon_Portamonedas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pagos_No_Acumulables", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagos_No_Acumulables", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EmitirVencimientos_SinRecibos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmitirVencimientos_SinRecibos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Pasarela", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Tipo_Pasarela", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FP_SinCambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FP_SinCambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Divisa_Gibraltar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Divisa_Gibraltar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnaLibra_x_Euros_Gibraltar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "UnaLibra_x_Euros_Gibraltar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Pasarela_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Pasarela_Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoAbrirCajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoAbrirCajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Transferencia_Bancaria", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Bancaria", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Vencimientos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Vencimientos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Hasta_Primer_Vencimiento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dias_Hasta_Primer_Vencimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Entre_Vencimientos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dias_Entre_Vencimientos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto_Pronto_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Dto_Pronto_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Financiacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Financiacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Naturales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Naturales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo_Bancario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Bancario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sumar_Importe_Aviso_Caja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sumar_Importe_Aviso_Caja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_FP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_FP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago_Destino", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago_Destino", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Cajon_Portamonedas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Cajon_Portamonedas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pagos_No_Acumulables", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagos_No_Acumulables", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EmitirVencimientos_SinRecibos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EmitirVencimientos_SinRecibos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Pasarela", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Tipo_Pasarela", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FP_SinCambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FP_SinCambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Divisa_Gibraltar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Divisa_Gibraltar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnaLibra_x_Euros_Gibraltar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "UnaLibra_x_Euros_Gibraltar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Pasarela_Web", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Pasarela_Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoAbrirCajon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoAbrirCajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Transferencia_Bancaria", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Bancaria", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, Num_Vencimientos, Dias_Hasta_Primer_Vencimi"& _ 
                "ento, Dias_Entre_Vencimientos, Dto_Pronto_Pago, Financiacion, Dias_Naturales, R"& _ 
                "ecibo_Bancario, Sumar_Importe_Aviso_Caja, Tipo_FP, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "FormaPago_Destino, Activar_Cajon_Portamonedas, Pagos_N"& _ 
                "o_Acumulables, EmitirVencimientos_SinRecibos, Tipo_Pasarela, FP_SinCambio, Activa"& _ 
                "r_Divisa_Gibraltar, UnaLibra_x_Euros_Gibraltar, Tipo_Pasarela_Web, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         "& _ 
                "NoAbrirCajon, Transferencia_Bancaria"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            F"& _ 
                "ormasDePago"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFormasDePago.FormasDePagoDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFormasDePago.FormasDePagoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFormasDePago.FormasDePagoDataTable = New DsFormasDePago.FormasDePagoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFormasDePago.FormasDePagoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFormasDePago) As Integer
            Return Me.Adapter.Update(dataSet, "FormasDePago")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Num_Vencimientos As Decimal, ByVal Original_Dias_Hasta_Primer_Vencimiento As Decimal, ByVal Original_Dias_Entre_Vencimientos As Decimal, ByVal Original_Dto_Pronto_Pago As Decimal, ByVal Original_Financiacion As Decimal, ByVal Original_Dias_Naturales As Boolean, ByVal Original_Recibo_Bancario As Boolean, ByVal Original_Sumar_Importe_Aviso_Caja As Boolean, ByVal Original_Tipo_FP As Decimal, ByVal Original_FormaPago_Destino As Decimal, ByVal Original_Activar_Cajon_Portamonedas As Boolean, ByVal Original_Pagos_No_Acumulables As Boolean, ByVal Original_EmitirVencimientos_SinRecibos As Boolean, ByVal Original_Tipo_Pasarela As Decimal, ByVal Original_FP_SinCambio As Boolean, ByVal Original_Activar_Divisa_Gibraltar As Boolean, ByVal Original_UnaLibra_x_Euros_Gibraltar As Decimal, ByVal Original_Tipo_Pasarela_Web As Decimal, ByVal Original_NoAbrirCajon As Boolean, ByVal Original_Transferencia_Bancaria As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Num_Vencimientos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Dias_Hasta_Primer_Vencimiento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Dias_Entre_Vencimientos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Dto_Pronto_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Financiacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Dias_Naturales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Recibo_Bancario,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Sumar_Importe_Aviso_Caja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Tipo_FP,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_FormaPago_Destino,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Activar_Cajon_Portamonedas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Pagos_No_Acumulables,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_EmitirVencimientos_SinRecibos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Tipo_Pasarela,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_FP_SinCambio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Activar_Divisa_Gibraltar,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_UnaLibra_x_Euros_Gibraltar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Tipo_Pasarela_Web,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_NoAbrirCajon,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Transferencia_Bancaria,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Num_Vencimientos As Decimal, ByVal Dias_Hasta_Primer_Vencimiento As Decimal, ByVal Dias_Entre_Vencimientos As Decimal, ByVal Dto_Pronto_Pago As Decimal, ByVal Financiacion As Decimal, ByVal Dias_Naturales As Boolean, ByVal Recibo_Bancario As Boolean, ByVal Sumar_Importe_Aviso_Caja As Boolean, ByVal Tipo_FP As Decimal, ByVal FormaPago_Destino As Decimal, ByVal Activar_Cajon_Portamonedas As Boolean, ByVal Pagos_No_Acumulables As Boolean, ByVal EmitirVencimientos_SinRecibos As Boolean, ByVal Tipo_Pasarela As Decimal, ByVal FP_SinCambio As Boolean, ByVal Activar_Divisa_Gibraltar As Boolean, ByVal UnaLibra_x_Euros_Gibraltar As Decimal, ByVal Tipo_Pasarela_Web As Decimal, ByVal NoAbrirCajon As Boolean, ByVal Transferencia_Bancaria As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Num_Vencimientos,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Dias_Hasta_Primer_Vencimiento,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Dias_Entre_Vencimientos,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Dto_Pronto_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Financiacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Dias_Naturales,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Recibo_Bancario,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Sumar_Importe_Aviso_Caja,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Tipo_FP,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(FormaPago_Destino,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Activar_Cajon_Portamonedas,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Pagos_No_Acumulables,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(EmitirVencimientos_SinRecibos,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Tipo_Pasarela,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(FP_SinCambio,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Activar_Divisa_Gibraltar,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(UnaLibra_x_Euros_Gibraltar,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Tipo_Pasarela_Web,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(NoAbrirCajon,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Transferencia_Bancaria,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Num_Vencimientos As Decimal, ByVal Dias_Hasta_Primer_Vencimiento As Decimal, ByVal Dias_Entre_Vencimientos As Decimal, ByVal Dto_Pronto_Pago As Decimal, ByVal Financiacion As Decimal, ByVal Dias_Naturales As Boolean, ByVal Recibo_Bancario As Boolean, ByVal Sumar_Importe_Aviso_Caja As Boolean, ByVal Tipo_FP As Decimal, ByVal FormaPago_Destino As Decimal, ByVal Activar_Cajon_Portamonedas As Boolean, ByVal Pagos_No_Acumulables As Boolean, ByVal EmitirVencimientos_SinRecibos As Boolean, ByVal Tipo_Pasarela As Decimal, ByVal FP_SinCambio As Boolean, ByVal Activar_Divisa_Gibraltar As Boolean, ByVal UnaLibra_x_Euros_Gibraltar As Decimal, ByVal Tipo_Pasarela_Web As Decimal, ByVal NoAbrirCajon As Boolean, ByVal Transferencia_Bancaria As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Num_Vencimientos As Decimal, ByVal Original_Dias_Hasta_Primer_Vencimiento As Decimal, ByVal Original_Dias_Entre_Vencimientos As Decimal, ByVal Original_Dto_Pronto_Pago As Decimal, ByVal Original_Financiacion As Decimal, ByVal Original_Dias_Naturales As Boolean, ByVal Original_Recibo_Bancario As Boolean, ByVal Original_Sumar_Importe_Aviso_Caja As Boolean, ByVal Original_Tipo_FP As Decimal, ByVal Original_FormaPago_Destino As Decimal, ByVal Original_Activar_Cajon_Portamonedas As Boolean, ByVal Original_Pagos_No_Acumulables As Boolean, ByVal Original_EmitirVencimientos_SinRecibos As Boolean, ByVal Original_Tipo_Pasarela As Decimal, ByVal Original_FP_SinCambio As Boolean, ByVal Original_Activar_Divisa_Gibraltar As Boolean, ByVal Original_UnaLibra_x_Euros_Gibraltar As Decimal, ByVal Original_Tipo_Pasarela_Web As Decimal, ByVal Original_NoAbrirCajon As Boolean, ByVal Original_Transferencia_Bancaria As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Num_Vencimientos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Dias_Hasta_Primer_Vencimiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Dias_Entre_Vencimientos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Dto_Pronto_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Financiacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Dias_Naturales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Recibo_Bancario,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Sumar_Importe_Aviso_Caja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Tipo_FP,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(FormaPago_Destino,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Activar_Cajon_Portamonedas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Pagos_No_Acumulables,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(EmitirVencimientos_SinRecibos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Tipo_Pasarela,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(FP_SinCambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Activar_Divisa_Gibraltar,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(UnaLibra_x_Euros_Gibraltar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Tipo_Pasarela_Web,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(NoAbrirCajon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Transferencia_Bancaria,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Num_Vencimientos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Dias_Hasta_Primer_Vencimiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Dias_Entre_Vencimientos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Dto_Pronto_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Financiacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Dias_Naturales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Recibo_Bancario,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Sumar_Importe_Aviso_Caja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Tipo_FP,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_FormaPago_Destino,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Activar_Cajon_Portamonedas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Pagos_No_Acumulables,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_EmitirVencimientos_SinRecibos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Tipo_Pasarela,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_FP_SinCambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Activar_Divisa_Gibraltar,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_UnaLibra_x_Euros_Gibraltar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Tipo_Pasarela_Web,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_NoAbrirCajon,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Transferencia_Bancaria,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Num_Vencimientos As Decimal, ByVal Dias_Hasta_Primer_Vencimiento As Decimal, ByVal Dias_Entre_Vencimientos As Decimal, ByVal Dto_Pronto_Pago As Decimal, ByVal Financiacion As Decimal, ByVal Dias_Naturales As Boolean, ByVal Recibo_Bancario As Boolean, ByVal Sumar_Importe_Aviso_Caja As Boolean, ByVal Tipo_FP As Decimal, ByVal FormaPago_Destino As Decimal, ByVal Activar_Cajon_Portamonedas As Boolean, ByVal Pagos_No_Acumulables As Boolean, ByVal EmitirVencimientos_SinRecibos As Boolean, ByVal Tipo_Pasarela As Decimal, ByVal FP_SinCambio As Boolean, ByVal Activar_Divisa_Gibraltar As Boolean, ByVal UnaLibra_x_Euros_Gibraltar As Decimal, ByVal Tipo_Pasarela_Web As Decimal, ByVal NoAbrirCajon As Boolean, ByVal Transferencia_Bancaria As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Num_Vencimientos As Decimal, ByVal Original_Dias_Hasta_Primer_Vencimiento As Decimal, ByVal Original_Dias_Entre_Vencimientos As Decimal, ByVal Original_Dto_Pronto_Pago As Decimal, ByVal Original_Financiacion As Decimal, ByVal Original_Dias_Naturales As Boolean, ByVal Original_Recibo_Bancario As Boolean, ByVal Original_Sumar_Importe_Aviso_Caja As Boolean, ByVal Original_Tipo_FP As Decimal, ByVal Original_FormaPago_Destino As Decimal, ByVal Original_Activar_Cajon_Portamonedas As Boolean, ByVal Original_Pagos_No_Acumulables As Boolean, ByVal Original_EmitirVencimientos_SinRecibos As Boolean, ByVal Original_Tipo_Pasarela As Decimal, ByVal Original_FP_SinCambio As Boolean, ByVal Original_Activar_Divisa_Gibraltar As Boolean, ByVal Original_UnaLibra_x_Euros_Gibraltar As Decimal, ByVal Original_Tipo_Pasarela_Web As Decimal, ByVal Original_NoAbrirCajon As Boolean, ByVal Original_Transferencia_Bancaria As Boolean) As Integer
            Return Me.Update(Original_Codigo, Descripcion, Num_Vencimientos, Dias_Hasta_Primer_Vencimiento, Dias_Entre_Vencimientos, Dto_Pronto_Pago, Financiacion, Dias_Naturales, Recibo_Bancario, Sumar_Importe_Aviso_Caja, Tipo_FP, FormaPago_Destino, Activar_Cajon_Portamonedas, Pagos_No_Acumulables, EmitirVencimientos_SinRecibos, Tipo_Pasarela, FP_SinCambio, Activar_Divisa_Gibraltar, UnaLibra_x_Euros_Gibraltar, Tipo_Pasarela_Web, NoAbrirCajon, Transferencia_Bancaria, Original_Codigo, Original_Descripcion, Original_Num_Vencimientos, Original_Dias_Hasta_Primer_Vencimiento, Original_Dias_Entre_Vencimientos, Original_Dto_Pronto_Pago, Original_Financiacion, Original_Dias_Naturales, Original_Recibo_Bancario, Original_Sumar_Importe_Aviso_Caja, Original_Tipo_FP, Original_FormaPago_Destino, Original_Activar_Cajon_Portamonedas, Original_Pagos_No_Acumulables, Original_EmitirVencimientos_SinRecibos, Original_Tipo_Pasarela, Original_FP_SinCambio, Original_Activar_Divisa_Gibraltar, Original_UnaLibra_x_Euros_Gibraltar, Original_Tipo_Pasarela_Web, Original_NoAbrirCajon, Original_Transferencia_Bancaria)
        End Function
    End Class
    
End Namespace
