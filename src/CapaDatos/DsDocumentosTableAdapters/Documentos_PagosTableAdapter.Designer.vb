Namespace DsDocumentosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Documentos_PagosTableAdapter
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
            tableMapping.DataSetTable = "Documentos_Pagos"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Forma_Pago", "Forma_Pago")
            tableMapping.ColumnMappings.Add("Importe_Pago", "Importe_Pago")
            tableMapping.ColumnMappings.Add("Fecha_Pago", "Fecha_Pago")
            tableMapping.ColumnMappings.Add("TPV_Pago", "TPV_Pago")
            tableMapping.ColumnMappings.Add("Pago_Aplazado", "Pago_Aplazado")
            tableMapping.ColumnMappings.Add("Cobro_De_Remesa_Pago", "Cobro_De_Remesa_Pago")
            tableMapping.ColumnMappings.Add("IdPago", "IdPago")
            tableMapping.ColumnMappings.Add("Estado", "Estado")
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("Entregado", "Entregado")
            tableMapping.ColumnMappings.Add("Cambio", "Cambio")
            tableMapping.ColumnMappings.Add("MetaInfo", "MetaInfo")
            tableMapping.ColumnMappings.Add("Origen", "Origen")
            tableMapping.ColumnMappings.Add("Devolucion", "Devolucion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Documentos_Pagos] WHERE (([Serie] = @Original_Serie) AND ([Numero] ="& _ 
                " @Original_Numero) AND ([Linea] = @Original_Linea) AND ([Forma_Pago] = @Original"& _ 
                "_Forma_Pago) AND ([Importe_Pago] = @Original_Importe_Pago) AND ([Fecha_Pago] = @"& _ 
                "Original_Fecha_Pago) AND ([TPV_Pago] = @Original_TPV_Pago) AND ([Pago_Aplazado] "& _ 
                "= @Original_Pago_Aplazado) AND ([Cobro_De_Remesa_Pago] = @Original_Cobro_De_Reme"& _ 
                "sa_Pago) AND ([IdPago] = @Original_IdPago) AND ([Estado] = @Original_Estado) AND"& _ 
                " ([Empleado] = @Original_Empleado) AND ([Entregado] = @Original_Entregado) AND (["& _ 
                "Cambio] = @Original_Cambio) AND ([MetaInfo] = @Original_MetaInfo) AND ([Origen] ="& _ 
                " @Original_Origen) AND ([Devolucion] = @Original_Devolucion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TPV_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TPV_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pago_Aplazado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pago_Aplazado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cobro_De_Remesa_Pago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cobro_De_Remesa_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Estado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entregado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entregado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MetaInfo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaInfo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Origen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Devolucion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Documentos_Pagos] ([Serie], [Numero], [Linea], [Forma_Pago], [Import"& _ 
                "e_Pago], [Fecha_Pago], [TPV_Pago], [Pago_Aplazado], [Cobro_De_Remesa_Pago], [IdP"& _ 
                "ago], [Estado], [Empleado], [Entregado], [Cambio], [MetaInfo], [Origen], [Devolu"& _ 
                "cion]) VALUES (@Serie, @Numero, @Linea, @Forma_Pago, @Importe_Pago, @Fecha_Pago,"& _ 
                " @TPV_Pago, @Pago_Aplazado, @Cobro_De_Remesa_Pago, @IdPago, @Estado, @Empleado, "& _ 
                "@Entregado, @Cambio, @MetaInfo, @Origen, @Devolucion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Nume"& _ 
                "ro, Linea, Forma_Pago, Importe_Pago, Fecha_Pago, TPV_Pago, Pago_Aplazado, Cobro_"& _ 
                "De_Remesa_Pago, IdPago, Estado, Empleado, Entregado, Cambio, MetaInfo, Origen, D"& _ 
                "evolucion FROM Documentos_Pagos WHERE (Linea = @Linea) AND (Numero = @Numero) AN"& _ 
                "D (Serie = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TPV_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TPV_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pago_Aplazado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pago_Aplazado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cobro_De_Remesa_Pago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cobro_De_Remesa_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Estado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entregado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entregado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MetaInfo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaInfo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Origen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Documentos_Pagos] SET [Serie] = @Serie, [Numero] = @Numero, [Linea] = @Li"& _ 
                "nea, [Forma_Pago] = @Forma_Pago, [Importe_Pago] = @Importe_Pago, [Fecha_Pago] ="& _ 
                " @Fecha_Pago, [TPV_Pago] = @TPV_Pago, [Pago_Aplazado] = @Pago_Aplazado, [Cobro_D"& _ 
                "e_Remesa_Pago] = @Cobro_De_Remesa_Pago, [IdPago] = @IdPago, [Estado] = @Estado, "& _ 
                "[Empleado] = @Empleado, [Entregado] = @Entregado, [Cambio] = @Cambio, [MetaInfo]"& _ 
                " = @MetaInfo, [Origen] = @Origen, [Devolucion] = @Devolucion WHERE (([Serie] = @"& _ 
                "Original_Serie) AND ([Numero] = @Original_Numero) AND ([Linea] = @Original_Linea"& _ 
                ") AND ([Forma_Pago] = @Original_Forma_Pago) AND ([Importe_Pago] = @Original_Impo"& _ 
                "rte_Pago) AND ([Fecha_Pago] = @Original_Fecha_Pago) AND ([TPV_Pago] = @Original"& _ 
                "_TPV_Pago) AND ([Pago_Aplazado] = @Original_Pago_Aplazado) AND ([Cobro_De_Remesa"& _ 
                "_Pago] = @Original_Cobro_De_Remesa_Pago) AND ([IdPago] = @Original_IdPago) AND ("& _ 
                "[Estado] = @Original_Estado) AND ([Empleado] = @Original_Empleado) AND ([Entregad"& _ 
                "o] = @Original_Entregado) AND ([Cambio] = @Original_Cambio) AND ([MetaInfo] = @O"& _ 
                "riginal_MetaInfo) AND ([Origen] = @Original_Origen) AND ([Devolucion] = @Origina"& _ 
                "l_Devolucion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Numero, Linea, Forma_Pago, Importe_Pago, F"& _ 
                "echa_Pago, TPV_Pago, Pago_Aplazado, Cobro_De_Remesa_Pago, IdPago, Estado, Emplea"& _ 
                "do, Entregado, Cambio, MetaInfo, Origen, Devolucion FROM Documentos_Pagos WHERE "& _ 
                "(Linea = @Linea) AND (Numero = @Numero) AND (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TPV_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TPV_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pago_Aplazado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pago_Aplazado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cobro_De_Remesa_Pago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cobro_De_Remesa_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Estado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entregado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entregado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MetaInfo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaInfo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Origen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TPV_Pago", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TPV_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pago_Aplazado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pago_Aplazado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cobro_De_Remesa_Pago", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cobro_De_Remesa_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Estado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entregado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entregado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MetaInfo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaInfo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Origen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Devolucion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Serie, Numero, Linea, Forma_Pago, Importe_Pago, Fecha_Pago, TPV_P"& _ 
                "ago, Pago_Aplazado, Cobro_De_Remesa_Pago, IdPago, Estado, Empleado, Entregado, C"& _ 
                "ambio, MetaInfo, Origen, Devolucion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Documentos_Pagos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDocumentos.Documentos_PagosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsDocumentos.Documentos_PagosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDocumentos.Documentos_PagosDataTable = New DsDocumentos.Documentos_PagosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsDocumentos.Documentos_PagosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsDocumentos) As Integer
            Return Me.Adapter.Update(dataSet, "Documentos_Pagos")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Forma_Pago As Decimal, ByVal Original_Importe_Pago As Decimal, ByVal Original_Fecha_Pago As Date, ByVal Original_TPV_Pago As Decimal, ByVal Original_Pago_Aplazado As Boolean, ByVal Original_Cobro_De_Remesa_Pago As Boolean, ByVal Original_IdPago As String, ByVal Original_Estado As Integer, ByVal Original_Empleado As Decimal, ByVal Original_Entregado As Decimal, ByVal Original_Cambio As Decimal, ByVal Original_MetaInfo As String, ByVal Original_Origen As Integer, ByVal Original_Devolucion As Integer) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Importe_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Fecha_Pago,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_TPV_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Pago_Aplazado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Cobro_De_Remesa_Pago,Boolean)
            If (Original_IdPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdPago")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_IdPago,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Estado,Integer)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Entregado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Cambio,Decimal)
            If (Original_MetaInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MetaInfo")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_MetaInfo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Origen,Integer)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Devolucion,Integer)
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
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal Numero As Decimal, ByVal Linea As Decimal, ByVal Forma_Pago As Decimal, ByVal Importe_Pago As Decimal, ByVal Fecha_Pago As Date, ByVal TPV_Pago As Decimal, ByVal Pago_Aplazado As Boolean, ByVal Cobro_De_Remesa_Pago As Boolean, ByVal IdPago As String, ByVal Estado As Integer, ByVal Empleado As Decimal, ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByVal MetaInfo As String, ByVal Origen As Integer, ByVal Devolucion As Integer) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Importe_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Fecha_Pago,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(TPV_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Pago_Aplazado,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Cobro_De_Remesa_Pago,Boolean)
            If (IdPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdPago")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(IdPago,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Estado,Integer)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Entregado,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Cambio,Decimal)
            If (MetaInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MetaInfo")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MetaInfo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Origen,Integer)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Devolucion,Integer)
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
        Public Overloads Overridable Function Update(ByVal Serie As String, ByVal Numero As Decimal, ByVal Linea As Decimal, ByVal Forma_Pago As Decimal, ByVal Importe_Pago As Decimal, ByVal Fecha_Pago As Date, ByVal TPV_Pago As Decimal, ByVal Pago_Aplazado As Boolean, ByVal Cobro_De_Remesa_Pago As Boolean, ByVal IdPago As String, ByVal Estado As Integer, ByVal Empleado As Decimal, ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByVal MetaInfo As String, ByVal Origen As Integer, ByVal Devolucion As Integer, ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Forma_Pago As Decimal, ByVal Original_Importe_Pago As Decimal, ByVal Original_Fecha_Pago As Date, ByVal Original_TPV_Pago As Decimal, ByVal Original_Pago_Aplazado As Boolean, ByVal Original_Cobro_De_Remesa_Pago As Boolean, ByVal Original_IdPago As String, ByVal Original_Estado As Integer, ByVal Original_Empleado As Decimal, ByVal Original_Entregado As Decimal, ByVal Original_Cambio As Decimal, ByVal Original_MetaInfo As String, ByVal Original_Origen As Integer, ByVal Original_Devolucion As Integer) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Importe_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Fecha_Pago,Date)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(TPV_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Pago_Aplazado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Cobro_De_Remesa_Pago,Boolean)
            If (IdPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdPago")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IdPago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Estado,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Entregado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Cambio,Decimal)
            If (MetaInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MetaInfo")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MetaInfo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Origen,Integer)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Devolucion,Integer)
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Importe_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Fecha_Pago,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_TPV_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Pago_Aplazado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Cobro_De_Remesa_Pago,Boolean)
            If (Original_IdPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdPago")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_IdPago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Estado,Integer)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Entregado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Cambio,Decimal)
            If (Original_MetaInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MetaInfo")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_MetaInfo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Origen,Integer)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Devolucion,Integer)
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
        Public Overloads Overridable Function Update(ByVal Forma_Pago As Decimal, ByVal Importe_Pago As Decimal, ByVal Fecha_Pago As Date, ByVal TPV_Pago As Decimal, ByVal Pago_Aplazado As Boolean, ByVal Cobro_De_Remesa_Pago As Boolean, ByVal IdPago As String, ByVal Estado As Integer, ByVal Empleado As Decimal, ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByVal MetaInfo As String, ByVal Origen As Integer, ByVal Devolucion As Integer, ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Forma_Pago As Decimal, ByVal Original_Importe_Pago As Decimal, ByVal Original_Fecha_Pago As Date, ByVal Original_TPV_Pago As Decimal, ByVal Original_Pago_Aplazado As Boolean, ByVal Original_Cobro_De_Remesa_Pago As Boolean, ByVal Original_IdPago As String, ByVal Original_Estado As Integer, ByVal Original_Empleado As Decimal, ByVal Original_Entregado As Decimal, ByVal Original_Cambio As Decimal, ByVal Original_MetaInfo As String, ByVal Original_Origen As Integer, ByVal Original_Devolucion As Integer) As Integer
            Return Me.Update(Original_Serie, Original_Numero, Original_Linea, Forma_Pago, Importe_Pago, Fecha_Pago, TPV_Pago, Pago_Aplazado, Cobro_De_Remesa_Pago, IdPago, Estado, Empleado, Entregado, Cambio, MetaInfo, Origen, Devolucion, Original_Serie, Original_Numero, Original_Linea, Original_Forma_Pago, Original_Importe_Pago, Original_Fecha_Pago, Original_TPV_Pago, Original_Pago_Aplazado, Original_Cobro_De_Remesa_Pago, Original_IdPago, Original_Estado, Original_Empleado, Original_Entregado, Original_Cambio, Original_MetaInfo, Original_Origen, Original_Devolucion)
        End Function
    End Class
    
End Namespace
