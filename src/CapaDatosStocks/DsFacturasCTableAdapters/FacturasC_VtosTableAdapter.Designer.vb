Option Strict Off
Option Explicit On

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
    Public Class FacturasC_VtosTableAdapter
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
            tableMapping.DataSetTable = "FacturasC_Vtos"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("N_FRA", "N_FRA")
            tableMapping.ColumnMappings.Add("N_Linea", "N_Linea")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Transferencia", "Transferencia")
            tableMapping.ColumnMappings.Add("Medio_De_Pago", "Medio_De_Pago")
            tableMapping.ColumnMappings.Add("Desc_MedioPago", "Desc_MedioPago")
            tableMapping.ColumnMappings.Add("Num_Transferencia", "Num_Transferencia")
            tableMapping.ColumnMappings.Add("Pagado", "Pagado")
            tableMapping.ColumnMappings.Add("Cod_Proveedor", "Cod_Proveedor")
            tableMapping.ColumnMappings.Add("Fecha_Pago", "Fecha_Pago")
            tableMapping.ColumnMappings.Add("Cuenta_Bancaria", "Cuenta_Bancaria")
            tableMapping.ColumnMappings.Add("Devolucion", "Devolucion")
            tableMapping.ColumnMappings.Add("Comentario_Devolucion", "Comentario_Devolucion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[FacturasC_Vtos] WHERE (([Serie] = @Original_Serie) AND ([N_FRA"& _ 
                "] = @Original_N_FRA) AND ([N_Linea] = @Original_N_Linea) AND ([Fecha] = @Origina"& _ 
                "l_Fecha) AND ([Importe] = @Original_Importe) AND ([Transferencia] = @Original_Tr"& _ 
                "ansferencia) AND ([Medio_De_Pago] = @Original_Medio_De_Pago) AND ([Desc_MedioPag"& _ 
                "o] = @Original_Desc_MedioPago) AND ([Num_Transferencia] = @Original_Num_Transfer"& _ 
                "encia) AND ([Pagado] = @Original_Pagado) AND ([Cod_Proveedor] = @Original_Cod_Pr"& _ 
                "oveedor) AND ([Fecha_Pago] = @Original_Fecha_Pago) AND ([Cuenta_Bancaria] = @Ori"& _ 
                "ginal_Cuenta_Bancaria) AND ([Devolucion] = @Original_Devolucion) AND ([Comentari"& _ 
                "o_Devolucion] = @Original_Comentario_Devolucion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_FRA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "N_FRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "N_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Transferencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Medio_De_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Medio_De_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_MedioPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_MedioPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pagado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Bancaria", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Devolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Devolucion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Devolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[FacturasC_Vtos] ([Serie], [N_FRA], [N_Linea], [Fecha], [Import"& _ 
                "e], [Transferencia], [Medio_De_Pago], [Desc_MedioPago], [Num_Transferencia], [Pa"& _ 
                "gado], [Cod_Proveedor], [Fecha_Pago], [Cuenta_Bancaria], [Devolucion], [Comentar"& _ 
                "io_Devolucion]) VALUES (@Serie, @N_FRA, @N_Linea, @Fecha, @Importe, @Transferenc"& _ 
                "ia, @Medio_De_Pago, @Desc_MedioPago, @Num_Transferencia, @Pagado, @Cod_Proveedor"& _ 
                ", @Fecha_Pago, @Cuenta_Bancaria, @Devolucion, @Comentario_Devolucion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, N_FRA, N_"& _ 
                "Linea, Fecha, Importe, Transferencia, Medio_De_Pago, Desc_MedioPago, Num_Transfe"& _ 
                "rencia, Pagado, Cod_Proveedor, Fecha_Pago, Cuenta_Bancaria, Devolucion, Comentar"& _ 
                "io_Devolucion FROM FacturasC_Vtos WHERE (N_FRA = @N_FRA) AND (N_Linea = @N_Linea"& _ 
                ") AND (Serie = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_FRA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "N_FRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "N_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Transferencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medio_De_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Medio_De_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_MedioPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_MedioPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pagado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Bancaria", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Devolucion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[FacturasC_Vtos] SET [Serie] = @Serie, [N_FRA] = @N_FRA, [N_Linea] ="& _ 
                " @N_Linea, [Fecha] = @Fecha, [Importe] = @Importe, [Transferencia] = @Transferen"& _ 
                "cia, [Medio_De_Pago] = @Medio_De_Pago, [Desc_MedioPago] = @Desc_MedioPago, [Num_"& _ 
                "Transferencia] = @Num_Transferencia, [Pagado] = @Pagado, [Cod_Proveedor] = @Cod_"& _ 
                "Proveedor, [Fecha_Pago] = @Fecha_Pago, [Cuenta_Bancaria] = @Cuenta_Bancaria, [De"& _ 
                "volucion] = @Devolucion, [Comentario_Devolucion] = @Comentario_Devolucion WHERE "& _ 
                "(([Serie] = @Original_Serie) AND ([N_FRA] = @Original_N_FRA) AND ([N_Linea] = @Or"& _ 
                "iginal_N_Linea) AND ([Fecha] = @Original_Fecha) AND ([Importe] = @Original_Import"& _ 
                "e) AND ([Transferencia] = @Original_Transferencia) AND ([Medio_De_Pago] = @Origi"& _ 
                "nal_Medio_De_Pago) AND ([Desc_MedioPago] = @Original_Desc_MedioPago) AND ([Num_T"& _ 
                "ransferencia] = @Original_Num_Transferencia) AND ([Pagado] = @Original_Pagado) AN"& _ 
                "D ([Cod_Proveedor] = @Original_Cod_Proveedor) AND ([Fecha_Pago] = @Original_Fech"& _ 
                "a_Pago) AND ([Cuenta_Bancaria] = @Original_Cuenta_Bancaria) AND ([Devolucion] = "& _ 
                "@Original_Devolucion) AND ([Comentario_Devolucion] = @Original_Comentario_Devolu"& _ 
                "cion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, N_FRA, N_Linea, Fecha, Importe, Transferencia, Medio"& _ 
                "_De_Pago, Desc_MedioPago, Num_Transferencia, Pagado, Cod_Proveedor, Fecha_Pago, "& _ 
                "Cuenta_Bancaria, Devolucion, Comentario_Devolucion FROM FacturasC_Vtos WHERE (N_"& _ 
                "FRA = @N_FRA) AND (N_Linea = @N_Linea) AND (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_FRA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "N_FRA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "N_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Transferencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Medio_De_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Medio_De_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_MedioPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_MedioPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pagado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Bancaria", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Devolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Devolucion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Devolucion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_FRA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "N_FRA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "N_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Transferencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Medio_De_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Medio_De_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_MedioPago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_MedioPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Transferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Transferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pagado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Pago", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_Bancaria", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Bancaria", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Devolucion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Devolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Devolucion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Devolucion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TpvNetConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Serie, N_FRA, N_Linea, Fecha, Importe, Transferencia, Medio_De_Pago, Desc"& _ 
                "_MedioPago, Num_Transferencia, Pagado, Cod_Proveedor, Fecha_Pago, Cuenta_Bancari"& _ 
                "a, Devolucion, Comentario_Devolucion FROM dbo.FacturasC_Vtos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFacturasC.FacturasC_VtosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFacturasC.FacturasC_VtosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFacturasC.FacturasC_VtosDataTable = New DsFacturasC.FacturasC_VtosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFacturasC.FacturasC_VtosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFacturasC) As Integer
            Return Me.Adapter.Update(dataSet, "FacturasC_Vtos")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_N_FRA As Decimal, ByVal Original_N_Linea As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_Transferencia As Boolean, ByVal Original_Medio_De_Pago As Decimal, ByVal Original_Desc_MedioPago As String, ByVal Original_Num_Transferencia As Decimal, ByVal Original_Pagado As Boolean, ByVal Original_Cod_Proveedor As Decimal, ByVal Original_Fecha_Pago As Date, ByVal Original_Cuenta_Bancaria As String, ByVal Original_Devolucion As Boolean, ByVal Original_Comentario_Devolucion As String) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_N_FRA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_N_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Transferencia,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Medio_De_Pago,Decimal)
            If (Original_Desc_MedioPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_MedioPago")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Desc_MedioPago,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Num_Transferencia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Pagado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Cod_Proveedor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Fecha_Pago,Date)
            If (Original_Cuenta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_Bancaria")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Cuenta_Bancaria,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Devolucion,Boolean)
            If (Original_Comentario_Devolucion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Devolucion")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Comentario_Devolucion,String)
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
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal N_FRA As Decimal, ByVal N_Linea As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Transferencia As Boolean, ByVal Medio_De_Pago As Decimal, ByVal Desc_MedioPago As String, ByVal Num_Transferencia As Decimal, ByVal Pagado As Boolean, ByVal Cod_Proveedor As Decimal, ByVal Fecha_Pago As Date, ByVal Cuenta_Bancaria As String, ByVal Devolucion As Boolean, ByVal Comentario_Devolucion As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(N_FRA,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(N_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Transferencia,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Medio_De_Pago,Decimal)
            If (Desc_MedioPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_MedioPago")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Desc_MedioPago,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Num_Transferencia,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Pagado,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Cod_Proveedor,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Fecha_Pago,Date)
            If (Cuenta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_Bancaria")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Cuenta_Bancaria,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Devolucion,Boolean)
            If (Comentario_Devolucion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Devolucion")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Comentario_Devolucion,String)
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
        Public Overloads Overridable Function Update(ByVal Serie As String, ByVal N_FRA As Decimal, ByVal N_Linea As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Transferencia As Boolean, ByVal Medio_De_Pago As Decimal, ByVal Desc_MedioPago As String, ByVal Num_Transferencia As Decimal, ByVal Pagado As Boolean, ByVal Cod_Proveedor As Decimal, ByVal Fecha_Pago As Date, ByVal Cuenta_Bancaria As String, ByVal Devolucion As Boolean, ByVal Comentario_Devolucion As String, ByVal Original_Serie As String, ByVal Original_N_FRA As Decimal, ByVal Original_N_Linea As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_Transferencia As Boolean, ByVal Original_Medio_De_Pago As Decimal, ByVal Original_Desc_MedioPago As String, ByVal Original_Num_Transferencia As Decimal, ByVal Original_Pagado As Boolean, ByVal Original_Cod_Proveedor As Decimal, ByVal Original_Fecha_Pago As Date, ByVal Original_Cuenta_Bancaria As String, ByVal Original_Devolucion As Boolean, ByVal Original_Comentario_Devolucion As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(N_FRA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(N_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Transferencia,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Medio_De_Pago,Decimal)
            If (Desc_MedioPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_MedioPago")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Desc_MedioPago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Num_Transferencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Pagado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Cod_Proveedor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Fecha_Pago,Date)
            If (Cuenta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_Bancaria")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Cuenta_Bancaria,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Devolucion,Boolean)
            If (Comentario_Devolucion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Devolucion")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Comentario_Devolucion,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_N_FRA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_N_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Transferencia,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Medio_De_Pago,Decimal)
            If (Original_Desc_MedioPago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_MedioPago")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Desc_MedioPago,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Num_Transferencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Pagado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Cod_Proveedor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Fecha_Pago,Date)
            If (Original_Cuenta_Bancaria Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_Bancaria")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Cuenta_Bancaria,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Devolucion,Boolean)
            If (Original_Comentario_Devolucion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Devolucion")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Comentario_Devolucion,String)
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
        Public Overloads Overridable Function Update(ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Transferencia As Boolean, ByVal Medio_De_Pago As Decimal, ByVal Desc_MedioPago As String, ByVal Num_Transferencia As Decimal, ByVal Pagado As Boolean, ByVal Cod_Proveedor As Decimal, ByVal Fecha_Pago As Date, ByVal Cuenta_Bancaria As String, ByVal Devolucion As Boolean, ByVal Comentario_Devolucion As String, ByVal Original_Serie As String, ByVal Original_N_FRA As Decimal, ByVal Original_N_Linea As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_Transferencia As Boolean, ByVal Original_Medio_De_Pago As Decimal, ByVal Original_Desc_MedioPago As String, ByVal Original_Num_Transferencia As Decimal, ByVal Original_Pagado As Boolean, ByVal Original_Cod_Proveedor As Decimal, ByVal Original_Fecha_Pago As Date, ByVal Original_Cuenta_Bancaria As String, ByVal Original_Devolucion As Boolean, ByVal Original_Comentario_Devolucion As String) As Integer
            Return Me.Update(Original_Serie, Original_N_FRA, Original_N_Linea, Fecha, Importe, Transferencia, Medio_De_Pago, Desc_MedioPago, Num_Transferencia, Pagado, Cod_Proveedor, Fecha_Pago, Cuenta_Bancaria, Devolucion, Comentario_Devolucion, Original_Serie, Original_N_FRA, Original_N_Linea, Original_Fecha, Original_Importe, Original_Transferencia, Original_Medio_De_Pago, Original_Desc_MedioPago, Original_Num_Transferencia, Original_Pagado, Original_Cod_Proveedor, Original_Fecha_Pago, Original_Cuenta_Bancaria, Original_Devolucion, Original_Comentario_Devolucion)
        End Function
    End Class
    
End Namespace
