Option Strict Off
Option Explicit On

Namespace DsValesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ValesTableAdapter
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
            tableMapping.DataSetTable = "Vales"
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("SerieTpv_Documento", "SerieTpv_Documento")
            tableMapping.ColumnMappings.Add("Tipo_Documento", "Tipo_Documento")
            tableMapping.ColumnMappings.Add("Numero_Documento", "Numero_Documento")
            tableMapping.ColumnMappings.Add("Terminal_Documento", "Terminal_Documento")
            tableMapping.ColumnMappings.Add("Fecha_Documento", "Fecha_Documento")
            tableMapping.ColumnMappings.Add("SerieTpv_Documento_Inicial", "SerieTpv_Documento_Inicial")
            tableMapping.ColumnMappings.Add("Tipo_Documento_Inicial", "Tipo_Documento_Inicial")
            tableMapping.ColumnMappings.Add("Numero_Documento_Inicial", "Numero_Documento_Inicial")
            tableMapping.ColumnMappings.Add("Terminal_Documento_Inicial", "Terminal_Documento_Inicial")
            tableMapping.ColumnMappings.Add("Fecha_Documento_Inicial", "Fecha_Documento_Inicial")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Cliente", "Nombre_Cliente")
            tableMapping.ColumnMappings.Add("Num_Impresiones", "Num_Impresiones")
            tableMapping.ColumnMappings.Add("Gastado", "Gastado")
            tableMapping.ColumnMappings.Add("Fecha_Gastado", "Fecha_Gastado")
            tableMapping.ColumnMappings.Add("SerieTpv_Documento_Gastado", "SerieTpv_Documento_Gastado")
            tableMapping.ColumnMappings.Add("Tipo_Documento_Gastado", "Tipo_Documento_Gastado")
            tableMapping.ColumnMappings.Add("Numero_Documento_Gastado", "Numero_Documento_Gastado")
            tableMapping.ColumnMappings.Add("Terminal_Documento_Gastado", "Terminal_Documento_Gastado")
            tableMapping.ColumnMappings.Add("Fecha_Documento_Gastado", "Fecha_Documento_Gastado")
            tableMapping.ColumnMappings.Add("Anulado", "Anulado")
            tableMapping.ColumnMappings.Add("Codigo_Empleado", "Codigo_Empleado")
            tableMapping.ColumnMappings.Add("Codigo_Turno", "Codigo_Turno")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Vales] WHERE (([Numero] = @Original_Numero) AND ([Terminal] ="& _ 
                " @Original_Terminal) AND ([Fecha] = @Original_Fecha) AND ([Importe] = @Original_"& _ 
                "Importe) AND ([SerieTpv_Documento] = @Original_SerieTpv_Documento) AND ([Tipo_Do"& _ 
                "cumento] = @Original_Tipo_Documento) AND ([Numero_Documento] = @Original_Numero_"& _ 
                "Documento) AND ([Terminal_Documento] = @Original_Terminal_Documento) AND ([Fecha"& _ 
                "_Documento] = @Original_Fecha_Documento) AND ([SerieTpv_Documento_Inicial] = @Ori"& _ 
                "ginal_SerieTpv_Documento_Inicial) AND ([Tipo_Documento_Inicial] = @Original_Tipo_"& _ 
                "Documento_Inicial) AND ([Numero_Documento_Inicial] = @Original_Numero_Documento_"& _ 
                "Inicial) AND ([Terminal_Documento_Inicial] = @Original_Terminal_Documento_Inicia"& _ 
                "l) AND ([Fecha_Documento_Inicial] = @Original_Fecha_Documento_Inicial) AND ([Codi"& _ 
                "go_Cliente] = @Original_Codigo_Cliente) AND ([Nombre_Cliente] = @Original_Nombre"& _ 
                "_Cliente) AND ([Num_Impresiones] = @Original_Num_Impresiones) AND ([Gastado] = @"& _ 
                "Original_Gastado) AND ([Fecha_Gastado] = @Original_Fecha_Gastado) AND ([SerieTpv"& _ 
                "_Documento_Gastado] = @Original_SerieTpv_Documento_Gastado) AND ([Tipo_Documento"& _ 
                "_Gastado] = @Original_Tipo_Documento_Gastado) AND ([Numero_Documento_Gastado] = "& _ 
                "@Original_Numero_Documento_Gastado) AND ([Terminal_Documento_Gastado] = @Origina"& _ 
                "l_Terminal_Documento_Gastado) AND ([Fecha_Documento_Gastado] = @Original_Fecha_D"& _ 
                "ocumento_Gastado) AND ([Anulado] = @Original_Anulado) AND ([Codigo_Empleado] = @"& _ 
                "Original_Codigo_Empleado) AND ([Codigo_Turno] = @Original_Codigo_Turno))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Documento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv_Documento_Inicial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Documento_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Documento_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Impresiones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Impresiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gastado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv_Documento_Gastado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero_Documento_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Documento_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo_Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Vales] ([Numero], [Terminal], [Fecha], [Importe], [SerieTpv_Do"& _ 
                "cumento], [Tipo_Documento], [Numero_Documento], [Terminal_Documento], [Fecha_Doc"& _ 
                "umento], [SerieTpv_Documento_Inicial], [Tipo_Documento_Inicial], [Numero_Document"& _ 
                "o_Inicial], [Terminal_Documento_Inicial], [Fecha_Documento_Inicial], [Codigo_Clie"& _ 
                "nte], [Nombre_Cliente], [Num_Impresiones], [Gastado], [Fecha_Gastado], [SerieTpv"& _ 
                "_Documento_Gastado], [Tipo_Documento_Gastado], [Numero_Documento_Gastado], [Term"& _ 
                "inal_Documento_Gastado], [Fecha_Documento_Gastado], [Anulado], [Codigo_Empleado]"& _ 
                ", [Codigo_Turno]) VALUES (@Numero, @Terminal, @Fecha, @Importe, @SerieTpv_Docume"& _ 
                "nto, @Tipo_Documento, @Numero_Documento, @Terminal_Documento, @Fecha_Documento, "& _ 
                "@SerieTpv_Documento_Inicial, @Tipo_Documento_Inicial, @Numero_Documento_Inicial, "& _ 
                "@Terminal_Documento_Inicial, @Fecha_Documento_Inicial, @Codigo_Cliente, @Nombre_"& _ 
                "Cliente, @Num_Impresiones, @Gastado, @Fecha_Gastado, @SerieTpv_Documento_Gastado"& _ 
                ", @Tipo_Documento_Gastado, @Numero_Documento_Gastado, @Terminal_Documento_Gastado"& _ 
                ", @Fecha_Documento_Gastado, @Anulado, @Codigo_Empleado, @Codigo_Turno);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SE"& _ 
                "LECT Numero, Terminal, Fecha, Importe, SerieTpv_Documento, Tipo_Documento, Numer"& _ 
                "o_Documento, Terminal_Documento, Fecha_Documento, SerieTpv_Documento_Inicial, Tip"& _ 
                "o_Documento_Inicial, Numero_Documento_Inicial, Terminal_Documento_Inicial, Fecha"& _ 
                "_Documento_Inicial, Codigo_Cliente, Nombre_Cliente, Num_Impresiones, Gastado, Fe"& _ 
                "cha_Gastado, SerieTpv_Documento_Gastado, Tipo_Documento_Gastado, Numero_Document"& _ 
                "o_Gastado, Terminal_Documento_Gastado, Fecha_Documento_Gastado, Anulado, Codigo_"& _ 
                "Empleado, Codigo_Turno FROM Vales WHERE (Numero = @Numero) AND (Terminal = @Term"& _ 
                "inal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Documento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv_Documento_Inicial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Documento_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Documento_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Impresiones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Impresiones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gastado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv_Documento_Gastado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero_Documento_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Documento_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo_Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Vales] SET [Numero] = @Numero, [Terminal] = @Terminal, [Fecha] = @F"& _ 
                "echa, [Importe] = @Importe, [SerieTpv_Documento] = @SerieTpv_Documento, [Tipo_Do"& _ 
                "cumento] = @Tipo_Documento, [Numero_Documento] = @Numero_Documento, [Terminal_Do"& _ 
                "cumento] = @Terminal_Documento, [Fecha_Documento] = @Fecha_Documento, [SerieTpv_"& _ 
                "Documento_Inicial] = @SerieTpv_Documento_Inicial, [Tipo_Documento_Inicial] = @Ti"& _ 
                "po_Documento_Inicial, [Numero_Documento_Inicial] = @Numero_Documento_Inicial, [T"& _ 
                "erminal_Documento_Inicial] = @Terminal_Documento_Inicial, [Fecha_Documento_Inicia"& _ 
                "l] = @Fecha_Documento_Inicial, [Codigo_Cliente] = @Codigo_Cliente, [Nombre_Clien"& _ 
                "te] = @Nombre_Cliente, [Num_Impresiones] = @Num_Impresiones, [Gastado] = @Gastad"& _ 
                "o, [Fecha_Gastado] = @Fecha_Gastado, [SerieTpv_Documento_Gastado] = @SerieTpv_Doc"& _ 
                "umento_Gastado, [Tipo_Documento_Gastado] = @Tipo_Documento_Gastado, [Numero_Docum"& _ 
                "ento_Gastado] = @Numero_Documento_Gastado, [Terminal_Documento_Gastado] = @Termin"& _ 
                "al_Documento_Gastado, [Fecha_Documento_Gastado] = @Fecha_Documento_Gastado, [Anul"& _ 
                "ado] = @Anulado, [Codigo_Empleado] = @Codigo_Empleado, [Codigo_Turno] = @Codigo_"& _ 
                "Turno WHERE (([Numero] = @Original_Numero) AND ([Terminal] = @Original_Terminal)"& _ 
                " AND ([Fecha] = @Original_Fecha) AND ([Importe] = @Original_Importe) AND ([SerieT"& _ 
                "pv_Documento] = @Original_SerieTpv_Documento) AND ([Tipo_Documento] = @Original_T"& _ 
                "ipo_Documento) AND ([Numero_Documento] = @Original_Numero_Documento) AND ([Termin"& _ 
                "al_Documento] = @Original_Terminal_Documento) AND ([Fecha_Documento] = @Original_"& _ 
                "Fecha_Documento) AND ([SerieTpv_Documento_Inicial] = @Original_SerieTpv_Documento"& _ 
                "_Inicial) AND ([Tipo_Documento_Inicial] = @Original_Tipo_Documento_Inicial) AND ("& _ 
                "[Numero_Documento_Inicial] = @Original_Numero_Documento_Inicial) AND ([Terminal_"& _ 
                "Documento_Inicial] = @Original_Terminal_Documento_Inicial) AND ([Fecha_Documento_"& _ 
                "Inicial] = @Original_Fecha_Documento_Inicial) AND ([Codigo_Cliente] = @Original_"& _ 
                "Codigo_Cliente) AND ([Nombre_Cliente] = @Original_Nombre_Cliente) AND ([Num_Impr"& _ 
                "esiones] = @Original_Num_Impresiones) AND ([Gastado] = @Original_Gastado) AND ([F"& _ 
                "echa_Gastado] = @Original_Fecha_Gastado) AND ([SerieTpv_Documento_Gastado] = @Ori"& _ 
                "ginal_SerieTpv_Documento_Gastado) AND ([Tipo_Documento_Gastado] = @Original_Tipo"& _ 
                "_Documento_Gastado) AND ([Numero_Documento_Gastado] = @Original_Numero_Documento"& _ 
                "_Gastado) AND ([Terminal_Documento_Gastado] = @Original_Terminal_Documento_Gasta"& _ 
                "do) AND ([Fecha_Documento_Gastado] = @Original_Fecha_Documento_Gastado) AND ([An"& _ 
                "ulado] = @Original_Anulado) AND ([Codigo_Empleado] = @Original_Codigo_Empleado) "& _ 
                "AND ([Codigo_Turno] = @Original_Codigo_Turno));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT Numero, Terminal, Fecha, Importe, SerieTpv_Documento, Tipo_Documento, Numero_"& _ 
                "Documento, Terminal_Documento, Fecha_Documento, SerieTpv_Documento_Inicial, Tipo_"& _ 
                "Documento_Inicial, Numero_Documento_Inicial, Terminal_Documento_Inicial, Fecha_Do"& _ 
                "cumento_Inicial, Codigo_Cliente, Nombre_Cliente, Num_Impresiones, Gastado, Fecha"& _ 
                "_Gastado, SerieTpv_Documento_Gastado, Tipo_Documento_Gastado, Numero_Documento_G"& _ 
                "astado, Terminal_Documento_Gastado, Fecha_Documento_Gastado, Anulado, Codigo_Emp"& _ 
                "leado, Codigo_Turno FROM Vales WHERE (Numero = @Numero) AND (Terminal = @Termina"& _ 
                "l)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Documento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv_Documento_Inicial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Documento_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Documento_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Impresiones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Impresiones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gastado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv_Documento_Gastado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero_Documento_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Documento_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo_Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Documento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Documento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv_Documento_Inicial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero_Documento_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Documento_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Documento_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Impresiones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Impresiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gastado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv_Documento_Gastado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv_Documento_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero_Documento_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Documento_Gastado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Documento_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Documento_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Documento_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Empleado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo_Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Numero, Terminal, Fecha, Importe, SerieTpv_Documento, Tipo_Documento, Nume"& _ 
                "ro_Documento, Terminal_Documento, Fecha_Documento, SerieTpv_Documento_Inicial, T"& _ 
                "ipo_Documento_Inicial, Numero_Documento_Inicial, Terminal_Documento_Inicial, Fech"& _ 
                "a_Documento_Inicial, Codigo_Cliente, Nombre_Cliente, Num_Impresiones, Gastado, F"& _ 
                "echa_Gastado, SerieTpv_Documento_Gastado, Tipo_Documento_Gastado, Numero_Documen"& _ 
                "to_Gastado, Terminal_Documento_Gastado, Fecha_Documento_Gastado, Anulado, Codigo"& _ 
                "_Empleado, Codigo_Turno FROM dbo.Vales"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsVales.ValesDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsVales.ValesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsVales.ValesDataTable = New DsVales.ValesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsVales.ValesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsVales) As Integer
            Return Me.Adapter.Update(dataSet, "Vales")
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
        Public Overloads Overridable Function Delete(ByVal Original_Numero As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_SerieTpv_Documento As String, ByVal Original_Tipo_Documento As Decimal, ByVal Original_Numero_Documento As Decimal, ByVal Original_Terminal_Documento As Decimal, ByVal Original_Fecha_Documento As Date, ByVal Original_SerieTpv_Documento_Inicial As String, ByVal Original_Tipo_Documento_Inicial As Decimal, ByVal Original_Numero_Documento_Inicial As Decimal, ByVal Original_Terminal_Documento_Inicial As Decimal, ByVal Original_Fecha_Documento_Inicial As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Num_Impresiones As Decimal, ByVal Original_Gastado As Boolean, ByVal Original_Fecha_Gastado As Date, ByVal Original_SerieTpv_Documento_Gastado As String, ByVal Original_Tipo_Documento_Gastado As Decimal, ByVal Original_Numero_Documento_Gastado As Decimal, ByVal Original_Terminal_Documento_Gastado As Decimal, ByVal Original_Fecha_Documento_Gastado As Date, ByVal Original_Anulado As Boolean, ByVal Original_Codigo_Empleado As Decimal, ByVal Original_Codigo_Turno As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Importe,Decimal)
            If (Original_SerieTpv_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv_Documento")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_SerieTpv_Documento,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Tipo_Documento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Numero_Documento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Terminal_Documento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Fecha_Documento,Date)
            If (Original_SerieTpv_Documento_Inicial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv_Documento_Inicial")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_SerieTpv_Documento_Inicial,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Tipo_Documento_Inicial,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Numero_Documento_Inicial,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Terminal_Documento_Inicial,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Fecha_Documento_Inicial,Date)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Nombre_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Num_Impresiones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Gastado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Fecha_Gastado,Date)
            If (Original_SerieTpv_Documento_Gastado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv_Documento_Gastado")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_SerieTpv_Documento_Gastado,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Tipo_Documento_Gastado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Numero_Documento_Gastado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Terminal_Documento_Gastado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Fecha_Documento_Gastado,Date)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Anulado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Codigo_Empleado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Codigo_Turno,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Numero As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal SerieTpv_Documento As String, ByVal Tipo_Documento As Decimal, ByVal Numero_Documento As Decimal, ByVal Terminal_Documento As Decimal, ByVal Fecha_Documento As Date, ByVal SerieTpv_Documento_Inicial As String, ByVal Tipo_Documento_Inicial As Decimal, ByVal Numero_Documento_Inicial As Decimal, ByVal Terminal_Documento_Inicial As Decimal, ByVal Fecha_Documento_Inicial As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Num_Impresiones As Decimal, ByVal Gastado As Boolean, ByVal Fecha_Gastado As Date, ByVal SerieTpv_Documento_Gastado As String, ByVal Tipo_Documento_Gastado As Decimal, ByVal Numero_Documento_Gastado As Decimal, ByVal Terminal_Documento_Gastado As Decimal, ByVal Fecha_Documento_Gastado As Date, ByVal Anulado As Boolean, ByVal Codigo_Empleado As Decimal, ByVal Codigo_Turno As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Importe,Decimal)
            If (SerieTpv_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv_Documento")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SerieTpv_Documento,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Tipo_Documento,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Numero_Documento,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Terminal_Documento,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Fecha_Documento,Date)
            If (SerieTpv_Documento_Inicial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv_Documento_Inicial")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(SerieTpv_Documento_Inicial,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Tipo_Documento_Inicial,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Numero_Documento_Inicial,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Terminal_Documento_Inicial,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Fecha_Documento_Inicial,Date)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Nombre_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Num_Impresiones,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Gastado,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Fecha_Gastado,Date)
            If (SerieTpv_Documento_Gastado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv_Documento_Gastado")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SerieTpv_Documento_Gastado,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Tipo_Documento_Gastado,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Numero_Documento_Gastado,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Terminal_Documento_Gastado,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Fecha_Documento_Gastado,Date)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Anulado,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Codigo_Empleado,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Codigo_Turno,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Numero As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal SerieTpv_Documento As String, ByVal Tipo_Documento As Decimal, ByVal Numero_Documento As Decimal, ByVal Terminal_Documento As Decimal, ByVal Fecha_Documento As Date, ByVal SerieTpv_Documento_Inicial As String, ByVal Tipo_Documento_Inicial As Decimal, ByVal Numero_Documento_Inicial As Decimal, ByVal Terminal_Documento_Inicial As Decimal, ByVal Fecha_Documento_Inicial As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Num_Impresiones As Decimal, ByVal Gastado As Boolean, ByVal Fecha_Gastado As Date, ByVal SerieTpv_Documento_Gastado As String, ByVal Tipo_Documento_Gastado As Decimal, ByVal Numero_Documento_Gastado As Decimal, ByVal Terminal_Documento_Gastado As Decimal, ByVal Fecha_Documento_Gastado As Date, ByVal Anulado As Boolean, ByVal Codigo_Empleado As Decimal, ByVal Codigo_Turno As Decimal, ByVal Original_Numero As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_SerieTpv_Documento As String, ByVal Original_Tipo_Documento As Decimal, ByVal Original_Numero_Documento As Decimal, ByVal Original_Terminal_Documento As Decimal, ByVal Original_Fecha_Documento As Date, ByVal Original_SerieTpv_Documento_Inicial As String, ByVal Original_Tipo_Documento_Inicial As Decimal, ByVal Original_Numero_Documento_Inicial As Decimal, ByVal Original_Terminal_Documento_Inicial As Decimal, ByVal Original_Fecha_Documento_Inicial As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Num_Impresiones As Decimal, ByVal Original_Gastado As Boolean, ByVal Original_Fecha_Gastado As Date, ByVal Original_SerieTpv_Documento_Gastado As String, ByVal Original_Tipo_Documento_Gastado As Decimal, ByVal Original_Numero_Documento_Gastado As Decimal, ByVal Original_Terminal_Documento_Gastado As Decimal, ByVal Original_Fecha_Documento_Gastado As Date, ByVal Original_Anulado As Boolean, ByVal Original_Codigo_Empleado As Decimal, ByVal Original_Codigo_Turno As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Importe,Decimal)
            If (SerieTpv_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SerieTpv_Documento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Tipo_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Numero_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Terminal_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Fecha_Documento,Date)
            If (SerieTpv_Documento_Inicial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv_Documento_Inicial")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SerieTpv_Documento_Inicial,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Tipo_Documento_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Numero_Documento_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Terminal_Documento_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Fecha_Documento_Inicial,Date)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Codigo_Cliente,Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Nombre_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Num_Impresiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Gastado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Fecha_Gastado,Date)
            If (SerieTpv_Documento_Gastado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv_Documento_Gastado")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(SerieTpv_Documento_Gastado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Tipo_Documento_Gastado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Numero_Documento_Gastado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Terminal_Documento_Gastado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Fecha_Documento_Gastado,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Anulado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Codigo_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Codigo_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Importe,Decimal)
            If (Original_SerieTpv_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_SerieTpv_Documento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Tipo_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Numero_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Terminal_Documento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Fecha_Documento,Date)
            If (Original_SerieTpv_Documento_Inicial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv_Documento_Inicial")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_SerieTpv_Documento_Inicial,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Tipo_Documento_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Numero_Documento_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Terminal_Documento_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Fecha_Documento_Inicial,Date)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Codigo_Cliente,Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Nombre_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Num_Impresiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Gastado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Fecha_Gastado,Date)
            If (Original_SerieTpv_Documento_Gastado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv_Documento_Gastado")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_SerieTpv_Documento_Gastado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Tipo_Documento_Gastado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Numero_Documento_Gastado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Terminal_Documento_Gastado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Fecha_Documento_Gastado,Date)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Anulado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Codigo_Empleado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Codigo_Turno,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Fecha As Date, ByVal Importe As Decimal, ByVal SerieTpv_Documento As String, ByVal Tipo_Documento As Decimal, ByVal Numero_Documento As Decimal, ByVal Terminal_Documento As Decimal, ByVal Fecha_Documento As Date, ByVal SerieTpv_Documento_Inicial As String, ByVal Tipo_Documento_Inicial As Decimal, ByVal Numero_Documento_Inicial As Decimal, ByVal Terminal_Documento_Inicial As Decimal, ByVal Fecha_Documento_Inicial As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Num_Impresiones As Decimal, ByVal Gastado As Boolean, ByVal Fecha_Gastado As Date, ByVal SerieTpv_Documento_Gastado As String, ByVal Tipo_Documento_Gastado As Decimal, ByVal Numero_Documento_Gastado As Decimal, ByVal Terminal_Documento_Gastado As Decimal, ByVal Fecha_Documento_Gastado As Date, ByVal Anulado As Boolean, ByVal Codigo_Empleado As Decimal, ByVal Codigo_Turno As Decimal, ByVal Original_Numero As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_SerieTpv_Documento As String, ByVal Original_Tipo_Documento As Decimal, ByVal Original_Numero_Documento As Decimal, ByVal Original_Terminal_Documento As Decimal, ByVal Original_Fecha_Documento As Date, ByVal Original_SerieTpv_Documento_Inicial As String, ByVal Original_Tipo_Documento_Inicial As Decimal, ByVal Original_Numero_Documento_Inicial As Decimal, ByVal Original_Terminal_Documento_Inicial As Decimal, ByVal Original_Fecha_Documento_Inicial As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Num_Impresiones As Decimal, ByVal Original_Gastado As Boolean, ByVal Original_Fecha_Gastado As Date, ByVal Original_SerieTpv_Documento_Gastado As String, ByVal Original_Tipo_Documento_Gastado As Decimal, ByVal Original_Numero_Documento_Gastado As Decimal, ByVal Original_Terminal_Documento_Gastado As Decimal, ByVal Original_Fecha_Documento_Gastado As Date, ByVal Original_Anulado As Boolean, ByVal Original_Codigo_Empleado As Decimal, ByVal Original_Codigo_Turno As Decimal) As Integer
            Return Me.Update(Original_Numero, Original_Terminal, Fecha, Importe, SerieTpv_Documento, Tipo_Documento, Numero_Documento, Terminal_Documento, Fecha_Documento, SerieTpv_Documento_Inicial, Tipo_Documento_Inicial, Numero_Documento_Inicial, Terminal_Documento_Inicial, Fecha_Documento_Inicial, Codigo_Cliente, Nombre_Cliente, Num_Impresiones, Gastado, Fecha_Gastado, SerieTpv_Documento_Gastado, Tipo_Documento_Gastado, Numero_Documento_Gastado, Terminal_Documento_Gastado, Fecha_Documento_Gastado, Anulado, Codigo_Empleado, Codigo_Turno, Original_Numero, Original_Terminal, Original_Fecha, Original_Importe, Original_SerieTpv_Documento, Original_Tipo_Documento, Original_Numero_Documento, Original_Terminal_Documento, Original_Fecha_Documento, Original_SerieTpv_Documento_Inicial, Original_Tipo_Documento_Inicial, Original_Numero_Documento_Inicial, Original_Terminal_Documento_Inicial, Original_Fecha_Documento_Inicial, Original_Codigo_Cliente, Original_Nombre_Cliente, Original_Num_Impresiones, Original_Gastado, Original_Fecha_Gastado, Original_SerieTpv_Documento_Gastado, Original_Tipo_Documento_Gastado, Original_Numero_Documento_Gastado, Original_Terminal_Documento_Gastado, Original_Fecha_Documento_Gastado, Original_Anulado, Original_Codigo_Empleado, Original_Codigo_Turno)
        End Function
    End Class
    
End Namespace
