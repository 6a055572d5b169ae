Namespace DsTransferenciasSEPATableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Transferencias_Lineas_SEPATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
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
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "Transferencias_Lineas_SEPA"
            tableMapping.ColumnMappings.Add("Num_Transferencia", "Num_Transferencia")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Num_Serie", "Num_Serie")
            tableMapping.ColumnMappings.Add("Num_Factura", "Num_Factura")
            tableMapping.ColumnMappings.Add("Fecha_Factura", "Fecha_Factura")
            tableMapping.ColumnMappings.Add("Num_Recibo", "Num_Recibo")
            tableMapping.ColumnMappings.Add("Codigo_Proveedor", "Codigo_Proveedor")
            tableMapping.ColumnMappings.Add("Nombre_Proveedor", "Nombre_Proveedor")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Cta_IBAN", "Cta_IBAN")
            tableMapping.ColumnMappings.Add("Cta_Bancaria", "Cta_Bancaria")
            tableMapping.ColumnMappings.Add("BIC", "BIC")
            tableMapping.ColumnMappings.Add("Concepto_Transferencia", "Concepto_Transferencia")
            tableMapping.ColumnMappings.Add("Apunte_Manual", "Apunte_Manual")
            tableMapping.ColumnMappings.Add("Transferencia_Nomina", "Transferencia_Nomina")
            tableMapping.ColumnMappings.Add("Origen_Transferencia", "Origen_Transferencia")
            tableMapping.ColumnMappings.Add("Referencia", "Referencia")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Transferencias_Lineas_SEPA] WHERE (([Num_Transferencia] = @Original"& _ 
                "_Num_Transferencia) AND ([Linea] = @Original_Linea) AND ([Num_Serie] = @Original"& _ 
                "_Num_Serie) AND ([Num_Factura] = @Original_Num_Factura) AND ([Fecha_Factura] = @"& _ 
                "Original_Fecha_Factura) AND ([Num_Recibo] = @Original_Num_Recibo) AND ([Codigo_P"& _ 
                "roveedor] = @Original_Codigo_Proveedor) AND ([Nombre_Proveedor] = @Original_Nombr"& _ 
                "e_Proveedor) AND ([Importe] = @Original_Importe) AND ([Fecha] = @Original_Fecha)"& _ 
                " AND ([Cta_IBAN] = @Original_Cta_IBAN) AND ([Cta_Bancaria] = @Original_Cta_Banca"& _ 
                "ria) AND ([BIC] = @Original_BIC) AND ([Concepto_Transferencia] = @Original_Conce"& _ 
                "pto_Transferencia) AND ([Apunte_Manual] = @Original_Apunte_Manual) AND ([Transfe"& _ 
                "rencia_Nomina] = @Original_Transferencia_Nomina) AND ([Origen_Transferencia] = @"& _ 
                "Original_Origen_Transferencia) AND ([Referencia] = @Original_Referencia))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Codigo_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Bancaria", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto_Transferencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Transferencia_Nomina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Nomina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Origen_Transferencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Transferencias_Lineas_SEPA] ([Num_Transferencia], [Linea], [Num_Seri"& _ 
                "e], [Num_Factura], [Fecha_Factura], [Num_Recibo], [Codigo_Proveedor], [Nombre_Pr"& _ 
                "oveedor], [Importe], [Fecha], [Cta_IBAN], [Cta_Bancaria], [BIC], [Concepto_Trans"& _ 
                "ferencia], [Apunte_Manual], [Transferencia_Nomina], [Origen_Transferencia], [Ref"& _ 
                "erencia]) VALUES (@Num_Transferencia, @Linea, @Num_Serie, @Num_Factura, @Fecha_Fa"& _ 
                "ctura, @Num_Recibo, @Codigo_Proveedor, @Nombre_Proveedor, @Importe, @Fecha, @Cta"& _ 
                "_IBAN, @Cta_Bancaria, @BIC, @Concepto_Transferencia, @Apunte_Manual, @Transferen"& _ 
                "cia_Nomina, @Origen_Transferencia, @Referencia);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num"& _ 
                "_Transferencia, Linea, Num_Serie, Num_Factura, Fecha_Factura, Num_Recibo, Codigo"& _ 
                "_Proveedor, Nombre_Proveedor, Importe, Fecha, Cta_IBAN, Cta_Bancaria, BIC, Conce"& _ 
                "pto_Transferencia, Apunte_Manual, Transferencia_Nomina, Origen_Transferencia, Re"& _ 
                "ferencia FROM Transferencias_Lineas_SEPA WHERE (Linea = @Linea) AND (Num_Transfer"& _ 
                "encia = @Num_Transferencia)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Codigo_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Bancaria", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto_Transferencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Transferencia_Nomina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Nomina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Origen_Transferencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Transferencias_Lineas_SEPA] SET [Num_Transferencia] = @Num_Transferencia,"& _ 
                " [Linea] = @Linea, [Num_Serie] = @Num_Serie, [Num_Factura] = @Num_Factura, [Fech"& _ 
                "a_Factura] = @Fecha_Factura, [Num_Recibo] = @Num_Recibo, [Codigo_Proveedor] = @C"& _ 
                "odigo_Proveedor, [Nombre_Proveedor] = @Nombre_Proveedor, [Importe] = @Importe, ["& _ 
                "Fecha] = @Fecha, [Cta_IBAN] = @Cta_IBAN, [Cta_Bancaria] = @Cta_Bancaria, [BIC] = "& _ 
                "@BIC, [Concepto_Transferencia] = @Concepto_Transferencia, [Apunte_Manual] = @Apu"& _ 
                "nte_Manual, [Transferencia_Nomina] = @Transferencia_Nomina, [Origen_Transferenci"& _ 
                "a] = @Origen_Transferencia, [Referencia] = @Referencia WHERE (([Num_Transferencia"& _ 
                "] = @Original_Num_Transferencia) AND ([Linea] = @Original_Linea) AND ([Num_Serie]"& _ 
                " = @Original_Num_Serie) AND ([Num_Factura] = @Original_Num_Factura) AND ([Fecha_F"& _ 
                "actura] = @Original_Fecha_Factura) AND ([Num_Recibo] = @Original_Num_Recibo) AND "& _ 
                "([Codigo_Proveedor] = @Original_Codigo_Proveedor) AND ([Nombre_Proveedor] = @Ori"& _ 
                "ginal_Nombre_Proveedor) AND ([Importe] = @Original_Importe) AND ([Fecha] = @Origi"& _ 
                "nal_Fecha) AND ([Cta_IBAN] = @Original_Cta_IBAN) AND ([Cta_Bancaria] = @Original_"& _ 
                "Cta_Bancaria) AND ([BIC] = @Original_BIC) AND ([Concepto_Transferencia] = @Origin"& _ 
                "al_Concepto_Transferencia) AND ([Apunte_Manual] = @Original_Apunte_Manual) AND (["& _ 
                "Transferencia_Nomina] = @Original_Transferencia_Nomina) AND ([Origen_Transferenc"& _ 
                "ia] = @Original_Origen_Transferencia) AND ([Referencia] = @Original_Referencia))"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Transferencia, Linea, Num_Serie, Num_Factura, Fecha_Fac"& _ 
                "tura, Num_Recibo, Codigo_Proveedor, Nombre_Proveedor, Importe, Fecha, Cta_IBAN, "& _ 
                "Cta_Bancaria, BIC, Concepto_Transferencia, Apunte_Manual, Transferencia_Nomina, "& _ 
                "Origen_Transferencia, Referencia FROM Transferencias_Lineas_SEPA WHERE (Linea = @"& _ 
                "Linea) AND (Num_Transferencia = @Num_Transferencia)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Codigo_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Bancaria", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto_Transferencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Transferencia_Nomina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Nomina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Origen_Transferencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Codigo_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Proveedor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Bancaria", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto_Transferencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Transferencia_Nomina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia_Nomina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Origen_Transferencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Num_Transferencia, Linea, Num_Serie, Num_Factura, Fecha_Factura, "& _ 
                "Num_Recibo, Codigo_Proveedor, Nombre_Proveedor, Importe, Fecha, Cta_IBAN, Cta_Ba"& _ 
                "ncaria, BIC, Concepto_Transferencia, Apunte_Manual, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "       Transferencia_Nomina, Origen_Transferencia, Referencia"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            T"& _ 
                "ransferencias_Lineas_SEPA"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTransferenciasSEPA.Transferencias_Lineas_SEPADataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsTransferenciasSEPA.Transferencias_Lineas_SEPADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsTransferenciasSEPA.Transferencias_Lineas_SEPADataTable = New DsTransferenciasSEPA.Transferencias_Lineas_SEPADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsTransferenciasSEPA.Transferencias_Lineas_SEPADataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsTransferenciasSEPA) As Integer
            Return Me.Adapter.Update(dataSet, "Transferencias_Lineas_SEPA")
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
        Public Overloads Overridable Function Delete(ByVal Original_Num_Transferencia As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Num_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Fecha_Factura As Date, ByVal Original_Num_Recibo As Decimal, ByVal Original_Codigo_Proveedor As Decimal, ByVal Original_Nombre_Proveedor As String, ByVal Original_Importe As Decimal, ByVal Original_Fecha As Date, ByVal Original_Cta_IBAN As String, ByVal Original_Cta_Bancaria As String, ByVal Original_BIC As String, ByVal Original_Concepto_Transferencia As String, ByVal Original_Apunte_Manual As Boolean, ByVal Original_Transferencia_Nomina As Boolean, ByVal Original_Origen_Transferencia As String, ByVal Original_Referencia As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Num_Transferencia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            If (Original_Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Num_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Num_Factura,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Factura,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Num_Recibo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Codigo_Proveedor,Decimal)
            If (Original_Nombre_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Proveedor")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Nombre_Proveedor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Fecha,Date)
            If (Original_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_IBAN")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Cta_IBAN,String)
            End If
            If (Original_Cta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Bancaria")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Cta_Bancaria,String)
            End If
            If (Original_BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BIC")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_BIC,String)
            End If
            If (Original_Concepto_Transferencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto_Transferencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Concepto_Transferencia,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Apunte_Manual,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Transferencia_Nomina,Boolean)
            If (Original_Origen_Transferencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Origen_Transferencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Origen_Transferencia,String)
            End If
            If (Original_Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Referencia,String)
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
        Public Overloads Overridable Function Insert(ByVal Num_Transferencia As Decimal, ByVal Linea As Decimal, ByVal Num_Serie As String, ByVal Num_Factura As Decimal, ByVal Fecha_Factura As Date, ByVal Num_Recibo As Decimal, ByVal Codigo_Proveedor As Decimal, ByVal Nombre_Proveedor As String, ByVal Importe As Decimal, ByVal Fecha As Date, ByVal Cta_IBAN As String, ByVal Cta_Bancaria As String, ByVal BIC As String, ByVal Concepto_Transferencia As String, ByVal Apunte_Manual As Boolean, ByVal Transferencia_Nomina As Boolean, ByVal Origen_Transferencia As String, ByVal Referencia As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Num_Transferencia,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            If (Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Num_Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Num_Factura,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha_Factura,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Num_Recibo,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Codigo_Proveedor,Decimal)
            If (Nombre_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Proveedor")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Nombre_Proveedor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Fecha,Date)
            If (Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_IBAN")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Cta_IBAN,String)
            End If
            If (Cta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Bancaria")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Cta_Bancaria,String)
            End If
            If (BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BIC")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(BIC,String)
            End If
            If (Concepto_Transferencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto_Transferencia")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Concepto_Transferencia,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Apunte_Manual,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Transferencia_Nomina,Boolean)
            If (Origen_Transferencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Origen_Transferencia")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Origen_Transferencia,String)
            End If
            If (Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Referencia,String)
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
        Public Overloads Overridable Function Update(ByVal Num_Transferencia As Decimal, ByVal Linea As Decimal, ByVal Num_Serie As String, ByVal Num_Factura As Decimal, ByVal Fecha_Factura As Date, ByVal Num_Recibo As Decimal, ByVal Codigo_Proveedor As Decimal, ByVal Nombre_Proveedor As String, ByVal Importe As Decimal, ByVal Fecha As Date, ByVal Cta_IBAN As String, ByVal Cta_Bancaria As String, ByVal BIC As String, ByVal Concepto_Transferencia As String, ByVal Apunte_Manual As Boolean, ByVal Transferencia_Nomina As Boolean, ByVal Origen_Transferencia As String, ByVal Referencia As String, ByVal Original_Num_Transferencia As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Num_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Fecha_Factura As Date, ByVal Original_Num_Recibo As Decimal, ByVal Original_Codigo_Proveedor As Decimal, ByVal Original_Nombre_Proveedor As String, ByVal Original_Importe As Decimal, ByVal Original_Fecha As Date, ByVal Original_Cta_IBAN As String, ByVal Original_Cta_Bancaria As String, ByVal Original_BIC As String, ByVal Original_Concepto_Transferencia As String, ByVal Original_Apunte_Manual As Boolean, ByVal Original_Transferencia_Nomina As Boolean, ByVal Original_Origen_Transferencia As String, ByVal Original_Referencia As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Num_Transferencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            If (Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Num_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Num_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Factura,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Num_Recibo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Codigo_Proveedor,Decimal)
            If (Nombre_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Nombre_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Fecha,Date)
            If (Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_IBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Cta_IBAN,String)
            End If
            If (Cta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Bancaria")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Cta_Bancaria,String)
            End If
            If (BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BIC")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(BIC,String)
            End If
            If (Concepto_Transferencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto_Transferencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Concepto_Transferencia,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Apunte_Manual,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Transferencia_Nomina,Boolean)
            If (Origen_Transferencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Origen_Transferencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Origen_Transferencia,String)
            End If
            If (Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Referencia,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Num_Transferencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Linea,Decimal)
            If (Original_Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Num_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Num_Factura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Fecha_Factura,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Num_Recibo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Codigo_Proveedor,Decimal)
            If (Original_Nombre_Proveedor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Proveedor")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Nombre_Proveedor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Fecha,Date)
            If (Original_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_IBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Cta_IBAN,String)
            End If
            If (Original_Cta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Bancaria")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Cta_Bancaria,String)
            End If
            If (Original_BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BIC")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_BIC,String)
            End If
            If (Original_Concepto_Transferencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto_Transferencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Concepto_Transferencia,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Apunte_Manual,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Transferencia_Nomina,Boolean)
            If (Original_Origen_Transferencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Origen_Transferencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Origen_Transferencia,String)
            End If
            If (Original_Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Referencia,String)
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
        Public Overloads Overridable Function Update(ByVal Num_Serie As String, ByVal Num_Factura As Decimal, ByVal Fecha_Factura As Date, ByVal Num_Recibo As Decimal, ByVal Codigo_Proveedor As Decimal, ByVal Nombre_Proveedor As String, ByVal Importe As Decimal, ByVal Fecha As Date, ByVal Cta_IBAN As String, ByVal Cta_Bancaria As String, ByVal BIC As String, ByVal Concepto_Transferencia As String, ByVal Apunte_Manual As Boolean, ByVal Transferencia_Nomina As Boolean, ByVal Origen_Transferencia As String, ByVal Referencia As String, ByVal Original_Num_Transferencia As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Num_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Fecha_Factura As Date, ByVal Original_Num_Recibo As Decimal, ByVal Original_Codigo_Proveedor As Decimal, ByVal Original_Nombre_Proveedor As String, ByVal Original_Importe As Decimal, ByVal Original_Fecha As Date, ByVal Original_Cta_IBAN As String, ByVal Original_Cta_Bancaria As String, ByVal Original_BIC As String, ByVal Original_Concepto_Transferencia As String, ByVal Original_Apunte_Manual As Boolean, ByVal Original_Transferencia_Nomina As Boolean, ByVal Original_Origen_Transferencia As String, ByVal Original_Referencia As String) As Integer
            Return Me.Update(Original_Num_Transferencia, Original_Linea, Num_Serie, Num_Factura, Fecha_Factura, Num_Recibo, Codigo_Proveedor, Nombre_Proveedor, Importe, Fecha, Cta_IBAN, Cta_Bancaria, BIC, Concepto_Transferencia, Apunte_Manual, Transferencia_Nomina, Origen_Transferencia, Referencia, Original_Num_Transferencia, Original_Linea, Original_Num_Serie, Original_Num_Factura, Original_Fecha_Factura, Original_Num_Recibo, Original_Codigo_Proveedor, Original_Nombre_Proveedor, Original_Importe, Original_Fecha, Original_Cta_IBAN, Original_Cta_Bancaria, Original_BIC, Original_Concepto_Transferencia, Original_Apunte_Manual, Original_Transferencia_Nomina, Original_Origen_Transferencia, Original_Referencia)
        End Function
    End Class
    
End Namespace
