Namespace DsContadorInformesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_ContadorInformesTableAdapter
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
            tableMapping.DataSetTable = "Config_ContadorInformes"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("ResumenCaja", "ResumenCaja")
            tableMapping.ColumnMappings.Add("Contador_ResumenCaja", "Contador_ResumenCaja")
            tableMapping.ColumnMappings.Add("ResumenDiario", "ResumenDiario")
            tableMapping.ColumnMappings.Add("Contador_ResumenDiario", "Contador_ResumenDiario")
            tableMapping.ColumnMappings.Add("ArqueoCaja", "ArqueoCaja")
            tableMapping.ColumnMappings.Add("Contador_ArqueoCaja", "Contador_ArqueoCaja")
            tableMapping.ColumnMappings.Add("TotalVentas", "TotalVentas")
            tableMapping.ColumnMappings.Add("Contador_TotalVentas", "Contador_TotalVentas")
            tableMapping.ColumnMappings.Add("ListadoEspecial", "ListadoEspecial")
            tableMapping.ColumnMappings.Add("Contador_ListadoEspecial", "Contador_ListadoEspecial")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Config_ContadorInformes] WHERE (([Terminal] = @Original_Termin"& _ 
                "al) AND ([ResumenCaja] = @Original_ResumenCaja) AND ([Contador_ResumenCaja] = @O"& _ 
                "riginal_Contador_ResumenCaja) AND ([ResumenDiario] = @Original_ResumenDiario) AN"& _ 
                "D ([Contador_ResumenDiario] = @Original_Contador_ResumenDiario) AND ([ArqueoCaja"& _ 
                "] = @Original_ArqueoCaja) AND ([Contador_ArqueoCaja] = @Original_Contador_Arqueo"& _ 
                "Caja) AND ([TotalVentas] = @Original_TotalVentas) AND ([Contador_TotalVentas] = "& _ 
                "@Original_Contador_TotalVentas) AND ([ListadoEspecial] = @Original_ListadoEspecia"& _ 
                "l) AND ([Contador_ListadoEspecial] = @Original_Contador_ListadoEspecial))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ResumenCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_ResumenCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ResumenCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ResumenDiario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenDiario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_ResumenDiario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ResumenDiario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArqueoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArqueoCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_ArqueoCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ArqueoCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_TotalVentas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_TotalVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListadoEspecial", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListadoEspecial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_ListadoEspecial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ListadoEspecial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Config_ContadorInformes] ([Terminal], [ResumenCaja], [Contador"& _ 
                "_ResumenCaja], [ResumenDiario], [Contador_ResumenDiario], [ArqueoCaja], [Contado"& _ 
                "r_ArqueoCaja], [TotalVentas], [Contador_TotalVentas], [ListadoEspecial], [Contad"& _ 
                "or_ListadoEspecial]) VALUES (@Terminal, @ResumenCaja, @Contador_ResumenCaja, @Re"& _ 
                "sumenDiario, @Contador_ResumenDiario, @ArqueoCaja, @Contador_ArqueoCaja, @TotalV"& _ 
                "entas, @Contador_TotalVentas, @ListadoEspecial, @Contador_ListadoEspecial);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELEC"& _ 
                "T Terminal, ResumenCaja, Contador_ResumenCaja, ResumenDiario, Contador_ResumenDi"& _ 
                "ario, ArqueoCaja, Contador_ArqueoCaja, TotalVentas, Contador_TotalVentas, Listado"& _ 
                "Especial, Contador_ListadoEspecial FROM Config_ContadorInformes WHERE (Terminal ="& _ 
                " @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResumenCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_ResumenCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ResumenCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResumenDiario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenDiario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_ResumenDiario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ResumenDiario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArqueoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArqueoCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_ArqueoCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ArqueoCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_TotalVentas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_TotalVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListadoEspecial", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListadoEspecial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_ListadoEspecial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ListadoEspecial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Config_ContadorInformes] SET [Terminal] = @Terminal, [ResumenCaja] "& _ 
                "= @ResumenCaja, [Contador_ResumenCaja] = @Contador_ResumenCaja, [ResumenDiario] "& _ 
                "= @ResumenDiario, [Contador_ResumenDiario] = @Contador_ResumenDiario, [ArqueoCaj"& _ 
                "a] = @ArqueoCaja, [Contador_ArqueoCaja] = @Contador_ArqueoCaja, [TotalVentas] = "& _ 
                "@TotalVentas, [Contador_TotalVentas] = @Contador_TotalVentas, [ListadoEspecial] "& _ 
                "= @ListadoEspecial, [Contador_ListadoEspecial] = @Contador_ListadoEspecial WHERE"& _ 
                " (([Terminal] = @Original_Terminal) AND ([ResumenCaja] = @Original_ResumenCaja) "& _ 
                "AND ([Contador_ResumenCaja] = @Original_Contador_ResumenCaja) AND ([ResumenDiari"& _ 
                "o] = @Original_ResumenDiario) AND ([Contador_ResumenDiario] = @Original_Contador"& _ 
                "_ResumenDiario) AND ([ArqueoCaja] = @Original_ArqueoCaja) AND ([Contador_ArqueoC"& _ 
                "aja] = @Original_Contador_ArqueoCaja) AND ([TotalVentas] = @Original_TotalVentas"& _ 
                ") AND ([Contador_TotalVentas] = @Original_Contador_TotalVentas) AND ([ListadoEsp"& _ 
                "ecial] = @Original_ListadoEspecial) AND ([Contador_ListadoEspecial] = @Original_"& _ 
                "Contador_ListadoEspecial));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, ResumenCaja, Contador_Resume"& _ 
                "nCaja, ResumenDiario, Contador_ResumenDiario, ArqueoCaja, Contador_ArqueoCaja, T"& _ 
                "otalVentas, Contador_TotalVentas, ListadoEspecial, Contador_ListadoEspecial FROM"& _ 
                " Config_ContadorInformes WHERE (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResumenCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_ResumenCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ResumenCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ResumenDiario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenDiario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_ResumenDiario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ResumenDiario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArqueoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArqueoCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_ArqueoCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ArqueoCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_TotalVentas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_TotalVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ListadoEspecial", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListadoEspecial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_ListadoEspecial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ListadoEspecial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ResumenCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_ResumenCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ResumenCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ResumenDiario", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ResumenDiario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_ResumenDiario", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ResumenDiario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArqueoCaja", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArqueoCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_ArqueoCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ArqueoCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalVentas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_TotalVentas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_TotalVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ListadoEspecial", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ListadoEspecial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_ListadoEspecial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_ListadoEspecial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Terminal, ResumenCaja, Contador_ResumenCaja, ResumenDiario, Contador_Resume"& _ 
                "nDiario, ArqueoCaja, Contador_ArqueoCaja, TotalVentas, Contador_TotalVentas, List"& _ 
                "adoEspecial, Contador_ListadoEspecial FROM dbo.Config_ContadorInformes"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsContadorInformes.Config_ContadorInformesDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsContadorInformes.Config_ContadorInformesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsContadorInformes.Config_ContadorInformesDataTable = New DsContadorInformes.Config_ContadorInformesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsContadorInformes.Config_ContadorInformesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsContadorInformes) As Integer
            Return Me.Adapter.Update(dataSet, "Config_ContadorInformes")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_ResumenCaja As Boolean,  _
                    ByVal Original_Contador_ResumenCaja As Decimal,  _
                    ByVal Original_ResumenDiario As Boolean,  _
                    ByVal Original_Contador_ResumenDiario As Decimal,  _
                    ByVal Original_ArqueoCaja As Boolean,  _
                    ByVal Original_Contador_ArqueoCaja As Decimal,  _
                    ByVal Original_TotalVentas As Boolean,  _
                    ByVal Original_Contador_TotalVentas As Decimal,  _
                    ByVal Original_ListadoEspecial As Boolean,  _
                    ByVal Original_Contador_ListadoEspecial As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ResumenCaja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Contador_ResumenCaja,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ResumenDiario,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Contador_ResumenDiario,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ArqueoCaja,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Contador_ArqueoCaja,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_TotalVentas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Contador_TotalVentas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ListadoEspecial,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Contador_ListadoEspecial,Decimal)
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
        Public Overloads Overridable Function Insert( _
                    ByVal Terminal As Decimal,  _
                    ByVal ResumenCaja As Boolean,  _
                    ByVal Contador_ResumenCaja As Decimal,  _
                    ByVal ResumenDiario As Boolean,  _
                    ByVal Contador_ResumenDiario As Decimal,  _
                    ByVal ArqueoCaja As Boolean,  _
                    ByVal Contador_ArqueoCaja As Decimal,  _
                    ByVal TotalVentas As Boolean,  _
                    ByVal Contador_TotalVentas As Decimal,  _
                    ByVal ListadoEspecial As Boolean,  _
                    ByVal Contador_ListadoEspecial As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ResumenCaja,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Contador_ResumenCaja,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ResumenDiario,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Contador_ResumenDiario,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ArqueoCaja,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Contador_ArqueoCaja,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(TotalVentas,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Contador_TotalVentas,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(ListadoEspecial,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Contador_ListadoEspecial,Decimal)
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
        Public Overloads Overridable Function Update( _
                    ByVal Terminal As Decimal,  _
                    ByVal ResumenCaja As Boolean,  _
                    ByVal Contador_ResumenCaja As Decimal,  _
                    ByVal ResumenDiario As Boolean,  _
                    ByVal Contador_ResumenDiario As Decimal,  _
                    ByVal ArqueoCaja As Boolean,  _
                    ByVal Contador_ArqueoCaja As Decimal,  _
                    ByVal TotalVentas As Boolean,  _
                    ByVal Contador_TotalVentas As Decimal,  _
                    ByVal ListadoEspecial As Boolean,  _
                    ByVal Contador_ListadoEspecial As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_ResumenCaja As Boolean,  _
                    ByVal Original_Contador_ResumenCaja As Decimal,  _
                    ByVal Original_ResumenDiario As Boolean,  _
                    ByVal Original_Contador_ResumenDiario As Decimal,  _
                    ByVal Original_ArqueoCaja As Boolean,  _
                    ByVal Original_Contador_ArqueoCaja As Decimal,  _
                    ByVal Original_TotalVentas As Boolean,  _
                    ByVal Original_Contador_TotalVentas As Decimal,  _
                    ByVal Original_ListadoEspecial As Boolean,  _
                    ByVal Original_Contador_ListadoEspecial As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ResumenCaja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Contador_ResumenCaja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ResumenDiario,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Contador_ResumenDiario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ArqueoCaja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Contador_ArqueoCaja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(TotalVentas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Contador_TotalVentas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ListadoEspecial,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Contador_ListadoEspecial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ResumenCaja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Contador_ResumenCaja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_ResumenDiario,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Contador_ResumenDiario,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ArqueoCaja,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Contador_ArqueoCaja,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_TotalVentas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Contador_TotalVentas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_ListadoEspecial,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Contador_ListadoEspecial,Decimal)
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
        Public Overloads Overridable Function Update( _
                    ByVal ResumenCaja As Boolean,  _
                    ByVal Contador_ResumenCaja As Decimal,  _
                    ByVal ResumenDiario As Boolean,  _
                    ByVal Contador_ResumenDiario As Decimal,  _
                    ByVal ArqueoCaja As Boolean,  _
                    ByVal Contador_ArqueoCaja As Decimal,  _
                    ByVal TotalVentas As Boolean,  _
                    ByVal Contador_TotalVentas As Decimal,  _
                    ByVal ListadoEspecial As Boolean,  _
                    ByVal Contador_ListadoEspecial As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_ResumenCaja As Boolean,  _
                    ByVal Original_Contador_ResumenCaja As Decimal,  _
                    ByVal Original_ResumenDiario As Boolean,  _
                    ByVal Original_Contador_ResumenDiario As Decimal,  _
                    ByVal Original_ArqueoCaja As Boolean,  _
                    ByVal Original_Contador_ArqueoCaja As Decimal,  _
                    ByVal Original_TotalVentas As Boolean,  _
                    ByVal Original_Contador_TotalVentas As Decimal,  _
                    ByVal Original_ListadoEspecial As Boolean,  _
                    ByVal Original_Contador_ListadoEspecial As Decimal) As Integer
            Return Me.Update(Original_Terminal, ResumenCaja, Contador_ResumenCaja, ResumenDiario, Contador_ResumenDiario, ArqueoCaja, Contador_ArqueoCaja, TotalVentas, Contador_TotalVentas, ListadoEspecial, Contador_ListadoEspecial, Original_Terminal, Original_ResumenCaja, Original_Contador_ResumenCaja, Original_ResumenDiario, Original_Contador_ResumenDiario, Original_ArqueoCaja, Original_Contador_ArqueoCaja, Original_TotalVentas, Original_Contador_TotalVentas, Original_ListadoEspecial, Original_Contador_ListadoEspecial)
        End Function
    End Class
    
End Namespace
