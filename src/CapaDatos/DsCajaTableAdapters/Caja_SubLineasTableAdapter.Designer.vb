Namespace DsCajaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Caja_SubLineasTableAdapter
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
            tableMapping.DataSetTable = "Caja_SubLineas"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("SubLinea", "SubLinea")
            tableMapping.ColumnMappings.Add("Turno", "Turno")
            tableMapping.ColumnMappings.Add("DescripcionFP", "DescripcionFP")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Cod_Cliente", "Cod_Cliente")
            tableMapping.ColumnMappings.Add("Tipo_Documento", "Tipo_Documento")
            tableMapping.ColumnMappings.Add("FechaDocumento_Igual_FechaApunte", "FechaDocumento_Igual_FechaApunte")
            tableMapping.ColumnMappings.Add("EnviadoXfusion", "EnviadoXfusion")
            tableMapping.ColumnMappings.Add("CRC", "CRC")
            tableMapping.ColumnMappings.Add("Empleado", "Empleado")
            tableMapping.ColumnMappings.Add("FormaPago", "FormaPago")
            tableMapping.ColumnMappings.Add("SerieTpv", "SerieTpv")
            tableMapping.ColumnMappings.Add("NumeroDoc", "NumeroDoc")
            tableMapping.ColumnMappings.Add("Num_Documento", "Num_Documento")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Caja_SubLineas] WHERE (([Terminal] = @Original_Terminal) AND ([Fecha]"& _ 
                " = @Original_Fecha) AND ([Linea] = @Original_Linea) AND ([SubLinea] = @Original_"& _ 
                "SubLinea) AND ([Turno] = @Original_Turno) AND ([DescripcionFP] = @Original_Descr"& _ 
                "ipcionFP) AND ([Descripcion] = @Original_Descripcion) AND ([Importe] = @Original"& _ 
                "_Importe) AND ([Cod_Cliente] = @Original_Cod_Cliente) AND ([Tipo_Documento] = @O"& _ 
                "riginal_Tipo_Documento) AND ([FechaDocumento_Igual_FechaApunte] = @Original_Fech"& _ 
                "aDocumento_Igual_FechaApunte) AND ([EnviadoXfusion] = @Original_EnviadoXfusion) "& _ 
                "AND ([CRC] = @Original_CRC) AND ([Empleado] = @Original_Empleado) AND ([FormaPag"& _ 
                "o] = @Original_FormaPago) AND ([SerieTpv] = @Original_SerieTpv) AND ([NumeroDoc]"& _ 
                " = @Original_NumeroDoc) AND ([Num_Documento] = @Original_Num_Documento))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubLinea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "SubLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionFP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionFP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaDocumento_Igual_FechaApunte", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaDocumento_Igual_FechaApunte", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnviadoXfusion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnviadoXfusion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CRC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CRC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Caja_SubLineas] ([Terminal], [Fecha], [Linea], [SubLinea], [Turno], ["& _ 
                "DescripcionFP], [Descripcion], [Importe], [Cod_Cliente], [Tipo_Documento], [Fech"& _ 
                "aDocumento_Igual_FechaApunte], [EnviadoXfusion], [CRC], [Empleado], [FormaPago],"& _ 
                " [SerieTpv], [NumeroDoc], [Num_Documento]) VALUES (@Terminal, @Fecha, @Linea, @S"& _ 
                "ubLinea, @Turno, @DescripcionFP, @Descripcion, @Importe, @Cod_Cliente, @Tipo_Doc"& _ 
                "umento, @FechaDocumento_Igual_FechaApunte, @EnviadoXfusion, @CRC, @Empleado, @Fo"& _ 
                "rmaPago, @SerieTpv, @NumeroDoc, @Num_Documento);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Fecha, Linea, SubLinea, Turno, DescripcionFP"& _ 
                ", Descripcion, Importe, Cod_Cliente, Tipo_Documento, FechaDocumento_Igual_FechaAp"& _ 
                "unte, EnviadoXfusion, CRC, Empleado, FormaPago, SerieTpv, NumeroDoc, Num_Documento"& _ 
                " FROM Caja_SubLineas WHERE (Fecha = @Fecha) AND (Linea = @Linea) AND (SubLinea ="& _ 
                " @SubLinea) AND (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubLinea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "SubLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionFP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionFP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaDocumento_Igual_FechaApunte", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaDocumento_Igual_FechaApunte", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnviadoXfusion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnviadoXfusion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CRC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Caja_SubLineas] SET [Terminal] = @Terminal, [Fecha] = @Fecha, [Linea] = @"& _ 
                "Linea, [SubLinea] = @SubLinea, [Turno] = @Turno, [DescripcionFP] = @DescripcionF"& _ 
                "P, [Descripcion] = @Descripcion, [Importe] = @Importe, [Cod_Cliente] = @Cod_Clie"& _ 
                "nte, [Tipo_Documento] = @Tipo_Documento, [FechaDocumento_Igual_FechaApunte] = @F"& _ 
                "echaDocumento_Igual_FechaApunte, [EnviadoXfusion] = @EnviadoXfusion, [CRC] = @CR"& _ 
                "C, [Empleado] = @Empleado, [FormaPago] = @FormaPago, [SerieTpv] = @SerieTpv, [Nu"& _ 
                "meroDoc] = @NumeroDoc, [Num_Documento] = @Num_Documento WHERE (([Terminal] = @Or"& _ 
                "iginal_Terminal) AND ([Fecha] = @Original_Fecha) AND ([Linea] = @Original_Linea)"& _ 
                " AND ([SubLinea] = @Original_SubLinea) AND ([Turno] = @Original_Turno) AND ([Des"& _ 
                "cripcionFP] = @Original_DescripcionFP) AND ([Descripcion] = @Original_Descripcio"& _ 
                "n) AND ([Importe] = @Original_Importe) AND ([Cod_Cliente] = @Original_Cod_Client"& _ 
                "e) AND ([Tipo_Documento] = @Original_Tipo_Documento) AND ([FechaDocumento_Igual_"& _ 
                "FechaApunte] = @Original_FechaDocumento_Igual_FechaApunte) AND ([EnviadoXfusion]"& _ 
                " = @Original_EnviadoXfusion) AND ([CRC] = @Original_CRC) AND ([Empleado] = @Origi"& _ 
                "nal_Empleado) AND ([FormaPago] = @Original_FormaPago) AND ([SerieTpv] = @Origina"& _ 
                "l_SerieTpv) AND ([NumeroDoc] = @Original_NumeroDoc) AND ([Num_Documento] = @Origi"& _ 
                "nal_Num_Documento));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Fecha, Linea, SubLinea, Turno, DescripcionFP, Desc"& _ 
                "ripcion, Importe, Cod_Cliente, Tipo_Documento, FechaDocumento_Igual_FechaApunte,"& _ 
                " EnviadoXfusion, CRC, Empleado, FormaPago, SerieTpv, NumeroDoc, Num_Documento FRO"& _ 
                "M Caja_SubLineas WHERE (Fecha = @Fecha) AND (Linea = @Linea) AND (SubLinea = @Sub"& _ 
                "Linea) AND (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubLinea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "SubLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionFP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionFP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaDocumento_Igual_FechaApunte", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaDocumento_Igual_FechaApunte", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnviadoXfusion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnviadoXfusion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CRC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CRC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubLinea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "SubLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionFP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionFP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaDocumento_Igual_FechaApunte", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaDocumento_Igual_FechaApunte", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnviadoXfusion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EnviadoXfusion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CRC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CRC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaPago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Fecha, Linea, SubLinea, Turno, DescripcionFP, Descripcion"& _ 
                ", Importe, Cod_Cliente, Tipo_Documento, FechaDocumento_Igual_FechaApunte, Enviado"& _ 
                "Xfusion, CRC, Empleado, FormaPago, SerieTpv, NumeroDoc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Num_D"& _ 
                "ocumento"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Caja_SubLineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsCaja.Caja_SubLineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsCaja.Caja_SubLineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsCaja.Caja_SubLineasDataTable = New DsCaja.Caja_SubLineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsCaja.Caja_SubLineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsCaja) As Integer
            Return Me.Adapter.Update(dataSet, "Caja_SubLineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_SubLinea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_DescripcionFP As String, ByVal Original_Descripcion As String, ByVal Original_Importe As Decimal, ByVal Original_Cod_Cliente As Decimal, ByVal Original_Tipo_Documento As Decimal, ByVal Original_FechaDocumento_Igual_FechaApunte As Boolean, ByVal Original_EnviadoXfusion As Boolean, ByVal Original_CRC As Integer, ByVal Original_Empleado As Decimal, ByVal Original_FormaPago As Decimal, ByVal Original_SerieTpv As String, ByVal Original_NumeroDoc As Decimal, ByVal Original_Num_Documento As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_SubLinea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Turno,Decimal)
            If (Original_DescripcionFP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionFP")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_DescripcionFP,String)
            End If
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Cod_Cliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Tipo_Documento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_FechaDocumento_Igual_FechaApunte,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_EnviadoXfusion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CRC,Integer)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_FormaPago,Decimal)
            If (Original_SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_SerieTpv,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_NumeroDoc,Decimal)
            If (Original_Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Documento")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Num_Documento,String)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal SubLinea As Decimal, ByVal Turno As Decimal, ByVal DescripcionFP As String, ByVal Descripcion As String, ByVal Importe As Decimal, ByVal Cod_Cliente As Decimal, ByVal Tipo_Documento As Decimal, ByVal FechaDocumento_Igual_FechaApunte As Boolean, ByVal EnviadoXfusion As Boolean, ByVal CRC As Integer, ByVal Empleado As Decimal, ByVal FormaPago As Decimal, ByVal SerieTpv As String, ByVal NumeroDoc As Decimal, ByVal Num_Documento As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(SubLinea,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Turno,Decimal)
            If (DescripcionFP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionFP")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DescripcionFP,String)
            End If
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Cod_Cliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Tipo_Documento,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(FechaDocumento_Igual_FechaApunte,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(EnviadoXfusion,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(CRC,Integer)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(FormaPago,Decimal)
            If (SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SerieTpv,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(NumeroDoc,Decimal)
            If (Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Documento")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Num_Documento,String)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal SubLinea As Decimal, ByVal Turno As Decimal, ByVal DescripcionFP As String, ByVal Descripcion As String, ByVal Importe As Decimal, ByVal Cod_Cliente As Decimal, ByVal Tipo_Documento As Decimal, ByVal FechaDocumento_Igual_FechaApunte As Boolean, ByVal EnviadoXfusion As Boolean, ByVal CRC As Integer, ByVal Empleado As Decimal, ByVal FormaPago As Decimal, ByVal SerieTpv As String, ByVal NumeroDoc As Decimal, ByVal Num_Documento As String, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_SubLinea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_DescripcionFP As String, ByVal Original_Descripcion As String, ByVal Original_Importe As Decimal, ByVal Original_Cod_Cliente As Decimal, ByVal Original_Tipo_Documento As Decimal, ByVal Original_FechaDocumento_Igual_FechaApunte As Boolean, ByVal Original_EnviadoXfusion As Boolean, ByVal Original_CRC As Integer, ByVal Original_Empleado As Decimal, ByVal Original_FormaPago As Decimal, ByVal Original_SerieTpv As String, ByVal Original_NumeroDoc As Decimal, ByVal Original_Num_Documento As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SubLinea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Turno,Decimal)
            If (DescripcionFP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionFP")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DescripcionFP,String)
            End If
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Cod_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Tipo_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(FechaDocumento_Igual_FechaApunte,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(EnviadoXfusion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CRC,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(FormaPago,Decimal)
            If (SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SerieTpv,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(NumeroDoc,Decimal)
            If (Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Num_Documento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_SubLinea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Turno,Decimal)
            If (Original_DescripcionFP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionFP")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_DescripcionFP,String)
            End If
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Cod_Cliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Tipo_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_FechaDocumento_Igual_FechaApunte,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_EnviadoXfusion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_CRC,Integer)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_FormaPago,Decimal)
            If (Original_SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_SerieTpv,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_NumeroDoc,Decimal)
            If (Original_Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Num_Documento,String)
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
        Public Overloads Overridable Function Update(ByVal Turno As Decimal, ByVal DescripcionFP As String, ByVal Descripcion As String, ByVal Importe As Decimal, ByVal Cod_Cliente As Decimal, ByVal Tipo_Documento As Decimal, ByVal FechaDocumento_Igual_FechaApunte As Boolean, ByVal EnviadoXfusion As Boolean, ByVal CRC As Integer, ByVal Empleado As Decimal, ByVal FormaPago As Decimal, ByVal SerieTpv As String, ByVal NumeroDoc As Decimal, ByVal Num_Documento As String, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_SubLinea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_DescripcionFP As String, ByVal Original_Descripcion As String, ByVal Original_Importe As Decimal, ByVal Original_Cod_Cliente As Decimal, ByVal Original_Tipo_Documento As Decimal, ByVal Original_FechaDocumento_Igual_FechaApunte As Boolean, ByVal Original_EnviadoXfusion As Boolean, ByVal Original_CRC As Integer, ByVal Original_Empleado As Decimal, ByVal Original_FormaPago As Decimal, ByVal Original_SerieTpv As String, ByVal Original_NumeroDoc As Decimal, ByVal Original_Num_Documento As String) As Integer
            Return Me.Update(Original_Terminal, Original_Fecha, Original_Linea, Original_SubLinea, Turno, DescripcionFP, Descripcion, Importe, Cod_Cliente, Tipo_Documento, FechaDocumento_Igual_FechaApunte, EnviadoXfusion, CRC, Empleado, FormaPago, SerieTpv, NumeroDoc, Num_Documento, Original_Terminal, Original_Fecha, Original_Linea, Original_SubLinea, Original_Turno, Original_DescripcionFP, Original_Descripcion, Original_Importe, Original_Cod_Cliente, Original_Tipo_Documento, Original_FechaDocumento_Igual_FechaApunte, Original_EnviadoXfusion, Original_CRC, Original_Empleado, Original_FormaPago, Original_SerieTpv, Original_NumeroDoc, Original_Num_Documento)
        End Function
    End Class
    
End Namespace
