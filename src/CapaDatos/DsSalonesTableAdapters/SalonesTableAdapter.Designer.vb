Namespace DsSalonesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SalonesTableAdapter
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
            tableMapping.DataSetTable = "Salones"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Mesa_Inicial", "Mesa_Inicial")
            tableMapping.ColumnMappings.Add("Mesa_Final", "Mesa_Final")
            tableMapping.ColumnMappings.Add("Pedir_Comensales", "Pedir_Comensales")
            tableMapping.ColumnMappings.Add("Recargo", "Recargo")
            tableMapping.ColumnMappings.Add("Entrada_Por_Neveles", "Entrada_Por_Neveles")
            tableMapping.ColumnMappings.Add("Visualizacion_Por_Niveles", "Visualizacion_Por_Niveles")
            tableMapping.ColumnMappings.Add("Usar_Solo_Mesas_Rango", "Usar_Solo_Mesas_Rango")
            tableMapping.ColumnMappings.Add("Obligatorio_EntrarComensales", "Obligatorio_EntrarComensales")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Salones] WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion] = "& _ 
                "@Original_Descripcion) AND ([Mesa_Inicial] = @Original_Mesa_Inicial) AND ([Mesa_"& _ 
                "Final] = @Original_Mesa_Final) AND ([Pedir_Comensales] = @Original_Pedir_Comensal"& _ 
                "es) AND ([Recargo] = @Original_Recargo) AND ([Entrada_Por_Neveles] = @Original_E"& _ 
                "ntrada_Por_Neveles) AND ([Visualizacion_Por_Niveles] = @Original_Visualizacion_P"& _ 
                "or_Niveles) AND ([Usar_Solo_Mesas_Rango] = @Original_Usar_Solo_Mesas_Rango) AND "& _ 
                "([Obligatorio_EntrarComensales] = @Original_Obligatorio_EntrarComensales))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mesa_Inicial", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mesa_Final", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa_Final", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Comensales", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Pedir_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recargo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Recargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrada_Por_Neveles", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrada_Por_Neveles", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizacion_Por_Niveles", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizacion_Por_Niveles", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usar_Solo_Mesas_Rango", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_Solo_Mesas_Rango", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Salones] ([Codigo], [Descripcion], [Mesa_Inicial], [Mesa_Final], [Pe"& _ 
                "dir_Comensales], [Recargo], [Entrada_Por_Neveles], [Visualizacion_Por_Niveles], "& _ 
                "[Usar_Solo_Mesas_Rango], [Obligatorio_EntrarComensales]) VALUES (@Codigo, @Descr"& _ 
                "ipcion, @Mesa_Inicial, @Mesa_Final, @Pedir_Comensales, @Recargo, @Entrada_Por_Ne"& _ 
                "veles, @Visualizacion_Por_Niveles, @Usar_Solo_Mesas_Rango, @Obligatorio_EntrarCo"& _ 
                "mensales);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion,"& _ 
                " Mesa_Inicial, Mesa_Final, Pedir_Comensales, Recargo, Entrada_Por_Neveles, Visual"& _ 
                "izacion_Por_Niveles, Usar_Solo_Mesas_Rango, Obligatorio_EntrarComensales FROM Sal"& _ 
                "ones WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mesa_Inicial", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mesa_Final", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa_Final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Comensales", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Pedir_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recargo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Recargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrada_Por_Neveles", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrada_Por_Neveles", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizacion_Por_Niveles", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizacion_Por_Niveles", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usar_Solo_Mesas_Rango", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_Solo_Mesas_Rango", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Salones] SET [Codigo] = @Codigo, [Descripcion] = @Descripcion, [Mesa_Inic"& _ 
                "ial] = @Mesa_Inicial, [Mesa_Final] = @Mesa_Final, [Pedir_Comensales] = @Pedir_Co"& _ 
                "mensales, [Recargo] = @Recargo, [Entrada_Por_Neveles] = @Entrada_Por_Neveles, [V"& _ 
                "isualizacion_Por_Niveles] = @Visualizacion_Por_Niveles, [Usar_Solo_Mesas_Rango]"& _ 
                " = @Usar_Solo_Mesas_Rango, [Obligatorio_EntrarComensales] = @Obligatorio_EntrarC"& _ 
                "omensales WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion] = @Original_De"& _ 
                "scripcion) AND ([Mesa_Inicial] = @Original_Mesa_Inicial) AND ([Mesa_Final] = @Or"& _ 
                "iginal_Mesa_Final) AND ([Pedir_Comensales] = @Original_Pedir_Comensales) AND ([R"& _ 
                "ecargo] = @Original_Recargo) AND ([Entrada_Por_Neveles] = @Original_Entrada_Por_"& _ 
                "Neveles) AND ([Visualizacion_Por_Niveles] = @Original_Visualizacion_Por_Niveles)"& _ 
                " AND ([Usar_Solo_Mesas_Rango] = @Original_Usar_Solo_Mesas_Rango) AND ([Obligator"& _ 
                "io_EntrarComensales] = @Original_Obligatorio_EntrarComensales));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Co"& _ 
                "digo, Descripcion, Mesa_Inicial, Mesa_Final, Pedir_Comensales, Recargo, Entrada_"& _ 
                "Por_Neveles, Visualizacion_Por_Niveles, Usar_Solo_Mesas_Rango, Obligatorio_Entra"& _ 
                "rComensales FROM Salones WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mesa_Inicial", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mesa_Final", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa_Final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Comensales", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Pedir_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recargo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Recargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrada_Por_Neveles", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrada_Por_Neveles", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizacion_Por_Niveles", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizacion_Por_Niveles", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Usar_Solo_Mesas_Rango", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_Solo_Mesas_Rango", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mesa_Inicial", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mesa_Final", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa_Final", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Comensales", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Pedir_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recargo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Recargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrada_Por_Neveles", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrada_Por_Neveles", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizacion_Por_Niveles", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizacion_Por_Niveles", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Usar_Solo_Mesas_Rango", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Usar_Solo_Mesas_Rango", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.[Bit], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, Mesa_Inicial, Mesa_Final, Pedir_Comensales, "& _ 
                "Recargo, Entrada_Por_Neveles, Visualizacion_Por_Niveles, Usar_Solo_Mesas_Rango, "& _ 
                "Obligatorio_EntrarComensales"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Salones"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsSalones.SalonesDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsSalones.SalonesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsSalones.SalonesDataTable = New DsSalones.SalonesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsSalones.SalonesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsSalones) As Integer
            Return Me.Adapter.Update(dataSet, "Salones")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Mesa_Inicial As Decimal, ByVal Original_Mesa_Final As Decimal, ByVal Original_Pedir_Comensales As Decimal, ByVal Original_Recargo As Decimal, ByVal Original_Entrada_Por_Neveles As Boolean, ByVal Original_Visualizacion_Por_Niveles As Boolean, ByVal Original_Usar_Solo_Mesas_Rango As Boolean, ByVal Original_Obligatorio_EntrarComensales As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Mesa_Inicial,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Mesa_Final,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Pedir_Comensales,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Recargo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Entrada_Por_Neveles,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Visualizacion_Por_Niveles,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Usar_Solo_Mesas_Rango,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Obligatorio_EntrarComensales,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Mesa_Inicial As Decimal, ByVal Mesa_Final As Decimal, ByVal Pedir_Comensales As Decimal, ByVal Recargo As Decimal, ByVal Entrada_Por_Neveles As Boolean, ByVal Visualizacion_Por_Niveles As Boolean, ByVal Usar_Solo_Mesas_Rango As Boolean, ByVal Obligatorio_EntrarComensales As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Mesa_Inicial,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Mesa_Final,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Pedir_Comensales,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Recargo,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Entrada_Por_Neveles,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Visualizacion_Por_Niveles,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Usar_Solo_Mesas_Rango,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Obligatorio_EntrarComensales,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Mesa_Inicial As Decimal, ByVal Mesa_Final As Decimal, ByVal Pedir_Comensales As Decimal, ByVal Recargo As Decimal, ByVal Entrada_Por_Neveles As Boolean, ByVal Visualizacion_Por_Niveles As Boolean, ByVal Usar_Solo_Mesas_Rango As Boolean, ByVal Obligatorio_EntrarComensales As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Mesa_Inicial As Decimal, ByVal Original_Mesa_Final As Decimal, ByVal Original_Pedir_Comensales As Decimal, ByVal Original_Recargo As Decimal, ByVal Original_Entrada_Por_Neveles As Boolean, ByVal Original_Visualizacion_Por_Niveles As Boolean, ByVal Original_Usar_Solo_Mesas_Rango As Boolean, ByVal Original_Obligatorio_EntrarComensales As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Mesa_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Mesa_Final,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Pedir_Comensales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Recargo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Entrada_Por_Neveles,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Visualizacion_Por_Niveles,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Usar_Solo_Mesas_Rango,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Mesa_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Mesa_Final,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Pedir_Comensales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Recargo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Entrada_Por_Neveles,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Visualizacion_Por_Niveles,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Usar_Solo_Mesas_Rango,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Obligatorio_EntrarComensales,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Mesa_Inicial As Decimal, ByVal Mesa_Final As Decimal, ByVal Pedir_Comensales As Decimal, ByVal Recargo As Decimal, ByVal Entrada_Por_Neveles As Boolean, ByVal Visualizacion_Por_Niveles As Boolean, ByVal Usar_Solo_Mesas_Rango As Boolean, ByVal Obligatorio_EntrarComensales As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Mesa_Inicial As Decimal, ByVal Original_Mesa_Final As Decimal, ByVal Original_Pedir_Comensales As Decimal, ByVal Original_Recargo As Decimal, ByVal Original_Entrada_Por_Neveles As Boolean, ByVal Original_Visualizacion_Por_Niveles As Boolean, ByVal Original_Usar_Solo_Mesas_Rango As Boolean, ByVal Original_Obligatorio_EntrarComensales As Boolean) As Integer
            Return Me.Update(Original_Codigo, Descripcion, Mesa_Inicial, Mesa_Final, Pedir_Comensales, Recargo, Entrada_Por_Neveles, Visualizacion_Por_Niveles, Usar_Solo_Mesas_Rango, Obligatorio_EntrarComensales, Original_Codigo, Original_Descripcion, Original_Mesa_Inicial, Original_Mesa_Final, Original_Pedir_Comensales, Original_Recargo, Original_Entrada_Por_Neveles, Original_Visualizacion_Por_Niveles, Original_Usar_Solo_Mesas_Rango, Original_Obligatorio_EntrarComensales)
        End Function
    End Class
    
End Namespace
