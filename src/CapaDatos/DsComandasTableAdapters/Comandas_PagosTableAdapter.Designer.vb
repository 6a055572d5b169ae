Option Strict Off
Option Explicit On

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
    Partial Public Class Comandas_PagosTableAdapter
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
            tableMapping.DataSetTable = "Comandas_Pagos"
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Salon_Barra", "Salon_Barra")
            tableMapping.ColumnMappings.Add("Numero_Referencia", "Numero_Referencia")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Hora", "Hora")
            tableMapping.ColumnMappings.Add("Forma_Pago", "Forma_Pago")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("IdPago", "IdPago")
            tableMapping.ColumnMappings.Add("Estado", "Estado")
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("Entregado", "Entregado")
            tableMapping.ColumnMappings.Add("Cambio", "Cambio")
            tableMapping.ColumnMappings.Add("MetaInfo", "MetaInfo")
            tableMapping.ColumnMappings.Add("Origen", "Origen")
            tableMapping.ColumnMappings.Add("Forma_Pago_Destino", "Forma_Pago_Destino")
            tableMapping.ColumnMappings.Add("Devolucion", "Devolucion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Comandas_Pagos] WHERE (([Tipo] = @Original_Tipo) AND ([Salon_Barra] "& _ 
                "= @Original_Salon_Barra) AND ([Numero_Referencia] = @Original_Numero_Referencia)"& _ 
                " AND ([Terminal] = @Original_Terminal) AND ([Linea] = @Original_Linea) AND ([Hor"& _ 
                "a] = @Original_Hora) AND ([Forma_Pago] = @Original_Forma_Pago) AND ([Importe] = "& _ 
                "@Original_Importe) AND ([IdPago] = @Original_IdPago) AND ([Estado] = @Original_E"& _ 
                "stado) AND ([Empleado] = @Original_Empleado) AND ([Entregado] = @Original_Entreg"& _ 
                "ado) AND ([Cambio] = @Original_Cambio) AND ([MetaInfo] = @Original_MetaInfo) AND "& _ 
                "([Origen] = @Original_Origen) AND ([Forma_Pago_Destino] = @Original_Forma_Pago_D"& _ 
                "estino) AND ([Devolucion] = @Original_Devolucion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Referencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Estado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entregado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entregado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MetaInfo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaInfo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Origen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago_Destino", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago_Destino", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Devolucion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Comandas_Pagos] ([Tipo], [Salon_Barra], [Numero_Referencia], [Termin"& _ 
                "al], [Linea], [Hora], [Forma_Pago], [Importe], [IdPago], [Estado], [Empleado], ["& _ 
                "Entregado], [Cambio], [MetaInfo], [Origen], [Forma_Pago_Destino], [Devolucion]) "& _ 
                "VALUES (@Tipo, @Salon_Barra, @Numero_Referencia, @Terminal, @Linea, @Hora, @Form"& _ 
                "a_Pago, @Importe, @IdPago, @Estado, @Empleado, @Entregado, @Cambio, @MetaInfo, @"& _ 
                "Origen, @Forma_Pago_Destino, @Devolucion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Tipo, Salon_B"& _ 
                "arra, Numero_Referencia, Terminal, Linea, Hora, Forma_Pago, Importe, IdPago, Est"& _ 
                "ado, Empleado, Entregado, Cambio, MetaInfo, Origen, Forma_Pago_Destino, Devoluci"& _ 
                "on FROM Comandas_Pagos WHERE (Linea = @Linea) AND (Numero_Referencia = @Numero_R"& _ 
                "eferencia) AND (Salon_Barra = @Salon_Barra) AND (Terminal = @Terminal) AND (Tipo"& _ 
                " = @Tipo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Referencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Estado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entregado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entregado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MetaInfo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaInfo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Origen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago_Destino", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago_Destino", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Comandas_Pagos] SET [Tipo] = @Tipo, [Salon_Barra] = @Salon_Barra, [Numero"& _ 
                "_Referencia] = @Numero_Referencia, [Terminal] = @Terminal, [Linea] = @Linea, [Ho"& _ 
                "ra] = @Hora, [Forma_Pago] = @Forma_Pago, [Importe] = @Importe, [IdPago] = @IdPag"& _ 
                "o, [Estado] = @Estado, [Empleado] = @Empleado, [Entregado] = @Entregado, [Cambio"& _ 
                "] = @Cambio, [MetaInfo] = @MetaInfo, [Origen] = @Origen, [Forma_Pago_Destino] = "& _ 
                "@Forma_Pago_Destino, [Devolucion] = @Devolucion WHERE (([Tipo] = @Original_Tipo)"& _ 
                " AND ([Salon_Barra] = @Original_Salon_Barra) AND ([Numero_Referencia] = @Origina"& _ 
                "l_Numero_Referencia) AND ([Terminal] = @Original_Terminal) AND ([Linea] = @Origi"& _ 
                "nal_Linea) AND ([Hora] = @Original_Hora) AND ([Forma_Pago] = @Original_Forma_Pag"& _ 
                "o) AND ([Importe] = @Original_Importe) AND ([IdPago] = @Original_IdPago) AND ([E"& _ 
                "stado] = @Original_Estado) AND ([Empleado] = @Original_Empleado) AND ([Entregado"& _ 
                "] = @Original_Entregado) AND ([Cambio] = @Original_Cambio) AND ([MetaInfo] = @Or"& _ 
                "iginal_MetaInfo) AND ([Origen] = @Original_Origen) AND ([Forma_Pago_Destino] = @"& _ 
                "Original_Forma_Pago_Destino) AND ([Devolucion] = @Original_Devolucion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Ti"& _ 
                "po, Salon_Barra, Numero_Referencia, Terminal, Linea, Hora, Forma_Pago, Importe, "& _ 
                "IdPago, Estado, Empleado, Entregado, Cambio, MetaInfo, Origen, Forma_Pago_Destin"& _ 
                "o, Devolucion FROM Comandas_Pagos WHERE (Linea = @Linea) AND (Numero_Referencia "& _ 
                "= @Numero_Referencia) AND (Salon_Barra = @Salon_Barra) AND (Terminal = @Terminal"& _ 
                ") AND (Tipo = @Tipo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Referencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Estado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entregado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entregado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MetaInfo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaInfo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Origen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago_Destino", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago_Destino", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Referencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Estado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entregado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Entregado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MetaInfo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MetaInfo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Origen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Origen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago_Destino", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_Pago_Destino", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea, Hora, Forma_"& _ 
                "Pago, Importe, IdPago, Estado, Empleado, Entregado, Cambio, MetaInfo, Origen, For"& _ 
                "ma_Pago_Destino, Devolucion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Comandas_Pagos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsComandas.Comandas_PagosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsComandas.Comandas_PagosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsComandas.Comandas_PagosDataTable = New DsComandas.Comandas_PagosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsComandas.Comandas_PagosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsComandas) As Integer
            Return Me.Adapter.Update(dataSet, "Comandas_Pagos")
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
        Public Overloads Overridable Function Delete(ByVal Original_Tipo As Integer, ByVal Original_Salon_Barra As Decimal, ByVal Original_Numero_Referencia As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Hora As Date, ByVal Original_Forma_Pago As Decimal, ByVal Original_Importe As Decimal, ByVal Original_IdPago As String, ByVal Original_Estado As Integer, ByVal Original_Empleado As Decimal, ByVal Original_Entregado As Decimal, ByVal Original_Cambio As Decimal, ByVal Original_MetaInfo As String, ByVal Original_Origen As Integer, ByVal Original_Forma_Pago_Destino As Decimal, ByVal Original_Devolucion As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Tipo,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Numero_Referencia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Hora,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Importe,Decimal)
            If (Original_IdPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdPago")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_IdPago,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Estado,Integer)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Entregado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Cambio,Decimal)
            If (Original_MetaInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MetaInfo")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_MetaInfo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Origen,Integer)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Forma_Pago_Destino,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Hora As Date, ByVal Forma_Pago As Decimal, ByVal Importe As Decimal, ByVal IdPago As String, ByVal Estado As Integer, ByVal Empleado As Decimal, ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByVal MetaInfo As String, ByVal Origen As Integer, ByVal Forma_Pago_Destino As Decimal, ByVal Devolucion As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Tipo,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Numero_Referencia,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Hora,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Importe,Decimal)
            If (IdPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdPago")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IdPago,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Estado,Integer)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Entregado,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Cambio,Decimal)
            If (MetaInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MetaInfo")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MetaInfo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Origen,Integer)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Forma_Pago_Destino,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Hora As Date, ByVal Forma_Pago As Decimal, ByVal Importe As Decimal, ByVal IdPago As String, ByVal Estado As Integer, ByVal Empleado As Decimal, ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByVal MetaInfo As String, ByVal Origen As Integer, ByVal Forma_Pago_Destino As Decimal, ByVal Devolucion As Integer, ByVal Original_Tipo As Integer, ByVal Original_Salon_Barra As Decimal, ByVal Original_Numero_Referencia As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Hora As Date, ByVal Original_Forma_Pago As Decimal, ByVal Original_Importe As Decimal, ByVal Original_IdPago As String, ByVal Original_Estado As Integer, ByVal Original_Empleado As Decimal, ByVal Original_Entregado As Decimal, ByVal Original_Cambio As Decimal, ByVal Original_MetaInfo As String, ByVal Original_Origen As Integer, ByVal Original_Forma_Pago_Destino As Decimal, ByVal Original_Devolucion As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Numero_Referencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Hora,Date)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Importe,Decimal)
            If (IdPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdPago")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IdPago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Estado,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Entregado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Cambio,Decimal)
            If (MetaInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MetaInfo")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MetaInfo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Origen,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Forma_Pago_Destino,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Devolucion,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Numero_Referencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Hora,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Importe,Decimal)
            If (Original_IdPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdPago")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_IdPago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Estado,Integer)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Entregado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Cambio,Decimal)
            If (Original_MetaInfo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MetaInfo")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_MetaInfo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Origen,Integer)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Forma_Pago_Destino,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Hora As Date, ByVal Forma_Pago As Decimal, ByVal Importe As Decimal, ByVal IdPago As String, ByVal Estado As Integer, ByVal Empleado As Decimal, ByVal Entregado As Decimal, ByVal Cambio As Decimal, ByVal MetaInfo As String, ByVal Origen As Integer, ByVal Forma_Pago_Destino As Decimal, ByVal Devolucion As Integer, ByVal Original_Tipo As Integer, ByVal Original_Salon_Barra As Decimal, ByVal Original_Numero_Referencia As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Hora As Date, ByVal Original_Forma_Pago As Decimal, ByVal Original_Importe As Decimal, ByVal Original_IdPago As String, ByVal Original_Estado As Integer, ByVal Original_Empleado As Decimal, ByVal Original_Entregado As Decimal, ByVal Original_Cambio As Decimal, ByVal Original_MetaInfo As String, ByVal Original_Origen As Integer, ByVal Original_Forma_Pago_Destino As Decimal, ByVal Original_Devolucion As Integer) As Integer
            Return Me.Update(Original_Tipo, Original_Salon_Barra, Original_Numero_Referencia, Original_Terminal, Original_Linea, Hora, Forma_Pago, Importe, IdPago, Estado, Empleado, Entregado, Cambio, MetaInfo, Origen, Forma_Pago_Destino, Devolucion, Original_Tipo, Original_Salon_Barra, Original_Numero_Referencia, Original_Terminal, Original_Linea, Original_Hora, Original_Forma_Pago, Original_Importe, Original_IdPago, Original_Estado, Original_Empleado, Original_Entregado, Original_Cambio, Original_MetaInfo, Original_Origen, Original_Forma_Pago_Destino, Original_Devolucion)
        End Function
    End Class
    
End Namespace
