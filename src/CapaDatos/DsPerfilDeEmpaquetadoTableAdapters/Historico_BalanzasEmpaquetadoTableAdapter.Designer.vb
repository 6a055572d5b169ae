Option Strict Off
Option Explicit On

Namespace DsPerfilDeEmpaquetadoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Historico_BalanzasEmpaquetadoTableAdapter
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
            tableMapping.DataSetTable = "Historico_BalanzasEmpaquetado"
            tableMapping.ColumnMappings.Add("Num_Movimiento", "Num_Movimiento")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Hora", "Hora")
            tableMapping.ColumnMappings.Add("Codigo_Articulo", "Codigo_Articulo")
            tableMapping.ColumnMappings.Add("Desc_Articulo", "Desc_Articulo")
            tableMapping.ColumnMappings.Add("Peso", "Peso")
            tableMapping.ColumnMappings.Add("Precio_Kilo", "Precio_Kilo")
            tableMapping.ColumnMappings.Add("Importe_Total", "Importe_Total")
            tableMapping.ColumnMappings.Add("Tara", "Tara")
            tableMapping.ColumnMappings.Add("Num_Transaccion", "Num_Transaccion")
            tableMapping.ColumnMappings.Add("Empaquetado_Autoventa", "Empaquetado_Autoventa")
            tableMapping.ColumnMappings.Add("NumeroEtiquetas", "NumeroEtiquetas")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Historico_BalanzasEmpaquetado] WHERE (([Num_Movimiento] = @Origina"& _ 
                "l_Num_Movimiento) AND ([Terminal] = @Original_Terminal) AND ([Fecha] = @Origina"& _ 
                "l_Fecha) AND ([Hora] = @Original_Hora) AND ([Codigo_Articulo] = @Original_Codigo"& _ 
                "_Articulo) AND ([Desc_Articulo] = @Original_Desc_Articulo) AND ([Peso] = @Origin"& _ 
                "al_Peso) AND ([Precio_Kilo] = @Original_Precio_Kilo) AND ([Importe_Total] = @Ori"& _ 
                "ginal_Importe_Total) AND ([Tara] = @Original_Tara) AND ([Num_Transaccion] = @Or"& _ 
                "iginal_Num_Transaccion) AND ([Empaquetado_Autoventa] = @Original_Empaquetado_Aut"& _ 
                "oventa) AND ([NumeroEtiquetas] = @Original_NumeroEtiquetas))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Movimiento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 0, "Num_Movimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peso", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Peso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Kilo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Kilo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Total", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tara", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Tara", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Transaccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Transaccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empaquetado_Autoventa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empaquetado_Autoventa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroEtiquetas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "NumeroEtiquetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Historico_BalanzasEmpaquetado] ([Num_Movimiento], [Terminal], [Fech"& _ 
                "a], [Hora], [Codigo_Articulo], [Desc_Articulo], [Peso], [Precio_Kilo], [Importe_"& _ 
                "Total], [Tara], [Num_Transaccion], [Empaquetado_Autoventa], [NumeroEtiquetas]) "& _ 
                "VALUES (@Num_Movimiento, @Terminal, @Fecha, @Hora, @Codigo_Articulo, @Desc_Arti"& _ 
                "culo, @Peso, @Precio_Kilo, @Importe_Total, @Tara, @Num_Transaccion, @Empaquetad"& _ 
                "o_Autoventa, @NumeroEtiquetas);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Movimiento, Ter"& _ 
                "minal, Fecha, Hora, Codigo_Articulo, Desc_Articulo, Peso, Precio_Kilo, Importe_T"& _ 
                "otal, Tara, Num_Transaccion, Empaquetado_Autoventa, NumeroEtiquetas FROM H"& _ 
                "istorico_BalanzasEmpaquetado WHERE (Num_Movimiento = @Num_Movimiento)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Movimiento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 0, "Num_Movimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peso", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Peso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Kilo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Kilo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Total", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tara", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Tara", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Transaccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Transaccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empaquetado_Autoventa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empaquetado_Autoventa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroEtiquetas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "NumeroEtiquetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Historico_BalanzasEmpaquetado] SET [Num_Movimiento] = @Num_Movimiento, ["& _ 
                "Terminal] = @Terminal, [Fecha] = @Fecha, [Hora] = @Hora, [Codigo_Articulo] = @Co"& _ 
                "digo_Articulo, [Desc_Articulo] = @Desc_Articulo, [Peso] = @Peso, [Precio_Kilo] ="& _ 
                " @Precio_Kilo, [Importe_Total] = @Importe_Total, [Tara] = @Tara, [Num_Transaccio"& _ 
                "n] = @Num_Transaccion, [Empaquetado_Autoventa] = @Empaquetado_Autoventa, [Numero"& _ 
                "Etiquetas] = @NumeroEtiquetas WHERE (([Num_Movimiento] = @Original_Num_Movimiento"& _ 
                ") AND ([Terminal] = @Original_Terminal) AND ([Fecha] = @Original_Fecha) AND ([Ho"& _ 
                "ra] = @Original_Hora) AND ([Codigo_Articulo] = @Original_Codigo_Articulo) AND (["& _ 
                "Desc_Articulo] = @Original_Desc_Articulo) AND ([Peso] = @Original_Peso) AND ([Pr"& _ 
                "ecio_Kilo] = @Original_Precio_Kilo) AND ([Importe_Total] = @Original_Importe_Tot"& _ 
                "al) AND ([Tara] = @Original_Tara) AND ([Num_Transaccion] = @Original_Num_Transac"& _ 
                "cion) AND ([Empaquetado_Autoventa] = @Original_Empaquetado_Autoventa) AND ([Nume"& _ 
                "roEtiquetas] = @Original_NumeroEtiquetas));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Movimie"& _ 
                "nto, Terminal, Fecha, Hora, Codigo_Articulo, Desc_Articulo, Peso, Precio_Kilo, I"& _ 
                "mporte_Total, Tara, Num_Transaccion, Empaquetado_Autoventa, NumeroEtiquetas FROM"& _ 
                " Historico_BalanzasEmpaquetado WHERE (Num_Movimiento = @Num_Movimiento)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Movimiento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 0, "Num_Movimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peso", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Peso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Kilo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Kilo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Total", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tara", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Tara", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Transaccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Transaccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empaquetado_Autoventa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empaquetado_Autoventa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroEtiquetas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "NumeroEtiquetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Movimiento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 0, "Num_Movimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peso", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Peso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Kilo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Kilo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Total", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tara", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Tara", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Transaccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Transaccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empaquetado_Autoventa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empaquetado_Autoventa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroEtiquetas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "NumeroEtiquetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Num_Movimiento, Terminal, Fecha, Hora, Codigo_Articulo, Desc_Arti"& _ 
                "culo, Peso, Precio_Kilo, Importe_Total, Tara, Num_Transaccion, Empaquetado_Autov"& _ 
                "enta, NumeroEtiquetas"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Historico_BalanzasEmpaquetad"& _ 
                "o"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPerfilDeEmpaquetado.Historico_BalanzasEmpaquetadoDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPerfilDeEmpaquetado.Historico_BalanzasEmpaquetadoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPerfilDeEmpaquetado.Historico_BalanzasEmpaquetadoDataTable = New DsPerfilDeEmpaquetado.Historico_BalanzasEmpaquetadoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPerfilDeEmpaquetado.Historico_BalanzasEmpaquetadoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPerfilDeEmpaquetado) As Integer
            Return Me.Adapter.Update(dataSet, "Historico_BalanzasEmpaquetado")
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
        Public Overloads Overridable Function Delete(ByVal Original_Num_Movimiento As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Hora As Date, ByVal Original_Codigo_Articulo As Decimal, ByVal Original_Desc_Articulo As String, ByVal Original_Peso As Decimal, ByVal Original_Precio_Kilo As Decimal, ByVal Original_Importe_Total As Decimal, ByVal Original_Tara As Decimal, ByVal Original_Num_Transaccion As String, ByVal Original_Empaquetado_Autoventa As String, ByVal Original_NumeroEtiquetas As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Num_Movimiento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Hora,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Codigo_Articulo,Decimal)
            If (Original_Desc_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Articulo")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Desc_Articulo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Peso,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Precio_Kilo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Importe_Total,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Tara,Decimal)
            If (Original_Num_Transaccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Transaccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Num_Transaccion,String)
            End If
            If (Original_Empaquetado_Autoventa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Empaquetado_Autoventa")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Empaquetado_Autoventa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_NumeroEtiquetas,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Num_Movimiento As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Hora As Date, ByVal Codigo_Articulo As Decimal, ByVal Desc_Articulo As String, ByVal Peso As Decimal, ByVal Precio_Kilo As Decimal, ByVal Importe_Total As Decimal, ByVal Tara As Decimal, ByVal Num_Transaccion As String, ByVal Empaquetado_Autoventa As String, ByVal NumeroEtiquetas As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Num_Movimiento,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Hora,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Codigo_Articulo,Decimal)
            If (Desc_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Articulo")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Desc_Articulo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Peso,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Precio_Kilo,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Importe_Total,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Tara,Decimal)
            If (Num_Transaccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Transaccion")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Num_Transaccion,String)
            End If
            If (Empaquetado_Autoventa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Empaquetado_Autoventa")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Empaquetado_Autoventa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(NumeroEtiquetas,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Num_Movimiento As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Hora As Date, ByVal Codigo_Articulo As Decimal, ByVal Desc_Articulo As String, ByVal Peso As Decimal, ByVal Precio_Kilo As Decimal, ByVal Importe_Total As Decimal, ByVal Tara As Decimal, ByVal Num_Transaccion As String, ByVal Empaquetado_Autoventa As String, ByVal NumeroEtiquetas As Decimal, ByVal Original_Num_Movimiento As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Hora As Date, ByVal Original_Codigo_Articulo As Decimal, ByVal Original_Desc_Articulo As String, ByVal Original_Peso As Decimal, ByVal Original_Precio_Kilo As Decimal, ByVal Original_Importe_Total As Decimal, ByVal Original_Tara As Decimal, ByVal Original_Num_Transaccion As String, ByVal Original_Empaquetado_Autoventa As String, ByVal Original_NumeroEtiquetas As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Num_Movimiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Hora,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Codigo_Articulo,Decimal)
            If (Desc_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Articulo")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Desc_Articulo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Peso,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Precio_Kilo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Importe_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Tara,Decimal)
            If (Num_Transaccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Transaccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Num_Transaccion,String)
            End If
            If (Empaquetado_Autoventa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Empaquetado_Autoventa")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Empaquetado_Autoventa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(NumeroEtiquetas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Num_Movimiento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Hora,Date)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Codigo_Articulo,Decimal)
            If (Original_Desc_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Articulo")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Desc_Articulo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Peso,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Precio_Kilo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Importe_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Tara,Decimal)
            If (Original_Num_Transaccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Transaccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Num_Transaccion,String)
            End If
            If (Original_Empaquetado_Autoventa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Empaquetado_Autoventa")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Empaquetado_Autoventa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_NumeroEtiquetas,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Hora As Date, ByVal Codigo_Articulo As Decimal, ByVal Desc_Articulo As String, ByVal Peso As Decimal, ByVal Precio_Kilo As Decimal, ByVal Importe_Total As Decimal, ByVal Tara As Decimal, ByVal Num_Transaccion As String, ByVal Empaquetado_Autoventa As String, ByVal NumeroEtiquetas As Decimal, ByVal Original_Num_Movimiento As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Hora As Date, ByVal Original_Codigo_Articulo As Decimal, ByVal Original_Desc_Articulo As String, ByVal Original_Peso As Decimal, ByVal Original_Precio_Kilo As Decimal, ByVal Original_Importe_Total As Decimal, ByVal Original_Tara As Decimal, ByVal Original_Num_Transaccion As String, ByVal Original_Empaquetado_Autoventa As String, ByVal Original_NumeroEtiquetas As Decimal) As Integer
            Return Me.Update(Original_Num_Movimiento, Terminal, Fecha, Hora, Codigo_Articulo, Desc_Articulo, Peso, Precio_Kilo, Importe_Total, Tara, Num_Transaccion, Empaquetado_Autoventa, NumeroEtiquetas, Original_Num_Movimiento, Original_Terminal, Original_Fecha, Original_Hora, Original_Codigo_Articulo, Original_Desc_Articulo, Original_Peso, Original_Precio_Kilo, Original_Importe_Total, Original_Tara, Original_Num_Transaccion, Original_Empaquetado_Autoventa, Original_NumeroEtiquetas)
        End Function
    End Class
    
End Namespace
