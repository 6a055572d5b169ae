Option Strict Off
Option Explicit On

Namespace DsPedidosCentralTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PedidosCentral_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "PedidosCentral_Cabecera"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Cod_Pedido", "Cod_Pedido")
            tableMapping.ColumnMappings.Add("Fecha_Pedido", "Fecha_Pedido")
            tableMapping.ColumnMappings.Add("Fecha_Entrega", "Fecha_Entrega")
            tableMapping.ColumnMappings.Add("Observaciones", "Observaciones")
            tableMapping.ColumnMappings.Add("Enviado", "Enviado")
            tableMapping.ColumnMappings.Add("Fecha_Envio", "Fecha_Envio")
            tableMapping.ColumnMappings.Add("Trasp_AlbaC", "Trasp_AlbaC")
            tableMapping.ColumnMappings.Add("Envio_Propio", "Envio_Propio")
            tableMapping.ColumnMappings.Add("Trasp_Traspasos", "Trasp_Traspasos")
            tableMapping.ColumnMappings.Add("Trasp_AlbaVenta", "Trasp_AlbaVenta")
            tableMapping.ColumnMappings.Add("Trasp_Fabricacion", "Trasp_Fabricacion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PedidosCentral_Cabecera] WHERE (([Terminal] = @Original_Terminal) AN"& _ 
                "D ([Cod_Pedido] = @Original_Cod_Pedido) AND ([Fecha_Pedido] = @Original_Fecha_Pe"& _ 
                "dido) AND ([Fecha_Entrega] = @Original_Fecha_Entrega) AND ([Observaciones] = @Or"& _ 
                "iginal_Observaciones) AND ([Enviado] = @Original_Enviado) AND ([Fecha_Envio] = @"& _ 
                "Original_Fecha_Envio) AND ([Trasp_AlbaC] = @Original_Trasp_AlbaC) AND ([Envio_Pr"& _ 
                "opio] = @Original_Envio_Propio) AND ([Trasp_Traspasos] = @Original_Trasp_Traspaso"& _ 
                "s) AND ([Trasp_AlbaVenta] = @Original_Trasp_AlbaVenta) AND ([Trasp_Fabricacion] "& _ 
                "= @Original_Trasp_Fabricacion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Pedido", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Envio", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_AlbaC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_AlbaC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Envio_Propio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Envio_Propio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Traspasos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_AlbaVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_AlbaVenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Fabricacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Fabricacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PedidosCentral_Cabecera] ([Terminal], [Cod_Pedido], [Fecha_Pedido],"& _ 
                " [Fecha_Entrega], [Observaciones], [Enviado], [Fecha_Envio], [Trasp_AlbaC], [Envi"& _ 
                "o_Propio], [Trasp_Traspasos], [Trasp_AlbaVenta], [Trasp_Fabricacion]) VALUES (@T"& _ 
                "erminal, @Cod_Pedido, @Fecha_Pedido, @Fecha_Entrega, @Observaciones, @Enviado, @"& _ 
                "Fecha_Envio, @Trasp_AlbaC, @Envio_Propio, @Trasp_Traspasos, @Trasp_AlbaVenta, @T"& _ 
                "rasp_Fabricacion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "Terminal, Cod_Pedido, Fecha_Pedido, Fecha_Entrega, Observaciones, Enviado, Fech"& _ 
                "a_Envio, Trasp_AlbaC, Envio_Propio, Trasp_Traspasos, Trasp_AlbaVenta, Trasp_Fabr"& _ 
                "icacion FROM PedidosCentral_Cabecera WHERE (Cod_Pedido = @Cod_Pedido) AND (Termin"& _ 
                "al = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Pedido", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Envio", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_AlbaC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_AlbaC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Envio_Propio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Envio_Propio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Traspasos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_AlbaVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_AlbaVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Fabricacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Fabricacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PedidosCentral_Cabecera] SET [Terminal] = @Terminal, [Cod_Pedido] = @Co"& _ 
                "d_Pedido, [Fecha_Pedido] = @Fecha_Pedido, [Fecha_Entrega] = @Fecha_Entrega, [Obs"& _ 
                "ervaciones] = @Observaciones, [Enviado] = @Enviado, [Fecha_Envio] = @Fecha_Envio"& _ 
                ", [Trasp_AlbaC] = @Trasp_AlbaC, [Envio_Propio] = @Envio_Propio, [Trasp_Traspasos]"& _ 
                " = @Trasp_Traspasos, [Trasp_AlbaVenta] = @Trasp_AlbaVenta, [Trasp_Fabricacion] = "& _ 
                "@Trasp_Fabricacion WHERE (([Terminal] = @Original_Terminal) AND ([Cod_Pedido] = @"& _ 
                "Original_Cod_Pedido) AND ([Fecha_Pedido] = @Original_Fecha_Pedido) AND ([Fecha_Entre"& _ 
                "ga] = @Original_Fecha_Entrega) AND ([Observaciones] = @Original_Observaciones) AN"& _ 
                "D ([Enviado] = @Original_Enviado) AND ([Fecha_Envio] = @Original_Fecha_Envio) AN"& _ 
                "D ([Trasp_AlbaC] = @Original_Trasp_AlbaC) AND ([Envio_Propio] = @Original_Envio_P"& _ 
                "ropio) AND ([Trasp_Traspasos] = @Original_Trasp_Traspasos) AND ([Trasp_AlbaVenta]"& _ 
                " = @Original_Trasp_AlbaVenta) AND ([Trasp_Fabricacion] = @Original_Trasp_Fabrica"& _ 
                "cion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Co"& _ 
                "d_Pedido, Fecha_Pedido, Fecha_Entrega, Observaciones, Enviado, Fecha_Envio, Trasp"& _ 
                "_AlbaC, Envio_Propio, Trasp_Traspasos, Trasp_AlbaVenta, Trasp_Fabricacion FROM P"& _ 
                "edidosCentral_Cabecera WHERE (Cod_Pedido = @Cod_Pedido) AND (Terminal = @Termina"& _ 
                "l)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Pedido", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Envio", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_AlbaC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_AlbaC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Envio_Propio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Envio_Propio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Traspasos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_AlbaVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_AlbaVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Fabricacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Fabricacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Pedido", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Entrega", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Entrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Envio", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_AlbaC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_AlbaC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Envio_Propio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Envio_Propio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Traspasos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Traspasos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_AlbaVenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_AlbaVenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Fabricacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Fabricacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Terminal, Cod_Pedido, Fecha_Pedido, Fecha_Entrega, Observaciones, Enviado,"& _ 
                " Fecha_Envio, Trasp_AlbaC, Envio_Propio, Trasp_Traspasos, Trasp_AlbaVenta, Trasp"& _ 
                "_Fabricacion FROM PedidosCentral_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPedidosCentral.PedidosCentral_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPedidosCentral.PedidosCentral_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPedidosCentral.PedidosCentral_CabeceraDataTable = New DsPedidosCentral.PedidosCentral_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPedidosCentral.PedidosCentral_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPedidosCentral) As Integer
            Return Me.Adapter.Update(dataSet, "PedidosCentral_Cabecera")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Cod_Pedido As Decimal, ByVal Original_Fecha_Pedido As Date, ByVal Original_Fecha_Entrega As Date, ByVal Original_Observaciones As String, ByVal Original_Enviado As Boolean, ByVal Original_Fecha_Envio As Date, ByVal Original_Trasp_AlbaC As Boolean, ByVal Original_Envio_Propio As Boolean, ByVal Original_Trasp_Traspasos As Boolean, ByVal Original_Trasp_AlbaVenta As Boolean, ByVal Original_Trasp_Fabricacion As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Cod_Pedido,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Fecha_Pedido,Date)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha_Entrega,Date)
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Observaciones,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Enviado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Fecha_Envio,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Trasp_AlbaC,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Envio_Propio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Trasp_Traspasos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Trasp_AlbaVenta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Trasp_Fabricacion,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Cod_Pedido As Decimal, ByVal Fecha_Pedido As Date, ByVal Fecha_Entrega As Date, ByVal Observaciones As String, ByVal Enviado As Boolean, ByVal Fecha_Envio As Date, ByVal Trasp_AlbaC As Boolean, ByVal Envio_Propio As Boolean, ByVal Trasp_Traspasos As Boolean, ByVal Trasp_AlbaVenta As Boolean, ByVal Trasp_Fabricacion As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Cod_Pedido,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Fecha_Pedido,Date)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fecha_Entrega,Date)
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Observaciones,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Enviado,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Fecha_Envio,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Trasp_AlbaC,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Envio_Propio,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Trasp_Traspasos,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Trasp_AlbaVenta,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Trasp_Fabricacion,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Cod_Pedido As Decimal, ByVal Fecha_Pedido As Date, ByVal Fecha_Entrega As Date, ByVal Observaciones As String, ByVal Enviado As Boolean, ByVal Fecha_Envio As Date, ByVal Trasp_AlbaC As Boolean, ByVal Envio_Propio As Boolean, ByVal Trasp_Traspasos As Boolean, ByVal Trasp_AlbaVenta As Boolean, ByVal Trasp_Fabricacion As Boolean, ByVal Original_Terminal As Decimal, ByVal Original_Cod_Pedido As Decimal, ByVal Original_Fecha_Pedido As Date, ByVal Original_Fecha_Entrega As Date, ByVal Original_Observaciones As String, ByVal Original_Enviado As Boolean, ByVal Original_Fecha_Envio As Date, ByVal Original_Trasp_AlbaC As Boolean, ByVal Original_Envio_Propio As Boolean, ByVal Original_Trasp_Traspasos As Boolean, ByVal Original_Trasp_AlbaVenta As Boolean, ByVal Original_Trasp_Fabricacion As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Cod_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Fecha_Pedido,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha_Entrega,Date)
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Observaciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Enviado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Fecha_Envio,Date)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Trasp_AlbaC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Envio_Propio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Trasp_Traspasos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Trasp_AlbaVenta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Trasp_Fabricacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Cod_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Fecha_Pedido,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Fecha_Entrega,Date)
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Observaciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Enviado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Fecha_Envio,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Trasp_AlbaC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Envio_Propio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Trasp_Traspasos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Trasp_AlbaVenta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Trasp_Fabricacion,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Fecha_Pedido As Date, ByVal Fecha_Entrega As Date, ByVal Observaciones As String, ByVal Enviado As Boolean, ByVal Fecha_Envio As Date, ByVal Trasp_AlbaC As Boolean, ByVal Envio_Propio As Boolean, ByVal Trasp_Traspasos As Boolean, ByVal Trasp_AlbaVenta As Boolean, ByVal Trasp_Fabricacion As Boolean, ByVal Original_Terminal As Decimal, ByVal Original_Cod_Pedido As Decimal, ByVal Original_Fecha_Pedido As Date, ByVal Original_Fecha_Entrega As Date, ByVal Original_Observaciones As String, ByVal Original_Enviado As Boolean, ByVal Original_Fecha_Envio As Date, ByVal Original_Trasp_AlbaC As Boolean, ByVal Original_Envio_Propio As Boolean, ByVal Original_Trasp_Traspasos As Boolean, ByVal Original_Trasp_AlbaVenta As Boolean, ByVal Original_Trasp_Fabricacion As Boolean) As Integer
            Return Me.Update(Original_Terminal, Original_Cod_Pedido, Fecha_Pedido, Fecha_Entrega, Observaciones, Enviado, Fecha_Envio, Trasp_AlbaC, Envio_Propio, Trasp_Traspasos, Trasp_AlbaVenta, Trasp_Fabricacion, Original_Terminal, Original_Cod_Pedido, Original_Fecha_Pedido, Original_Fecha_Entrega, Original_Observaciones, Original_Enviado, Original_Fecha_Envio, Original_Trasp_AlbaC, Original_Envio_Propio, Original_Trasp_Traspasos, Original_Trasp_AlbaVenta, Original_Trasp_Fabricacion)
        End Function
    End Class
    
End Namespace
