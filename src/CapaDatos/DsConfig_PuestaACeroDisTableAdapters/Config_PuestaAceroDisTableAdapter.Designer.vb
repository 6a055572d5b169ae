Namespace DsConfig_PuestaACeroDisTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_PuestaAceroDisTableAdapter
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
            tableMapping.DataSetTable = "Config_PuestaAceroDis"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Opcion_Puesta_A_Cero_Perchas", "Opcion_Puesta_A_Cero_Perchas")
            tableMapping.ColumnMappings.Add("Dias_Antes_Perchas", "Dias_Antes_Perchas")
            tableMapping.ColumnMappings.Add("PassWord_Perchas", "PassWord_Perchas")
            tableMapping.ColumnMappings.Add("Opcion_Puesta_A_Cero_Consumiciones", "Opcion_Puesta_A_Cero_Consumiciones")
            tableMapping.ColumnMappings.Add("Dias_Antes_Consumiciones", "Dias_Antes_Consumiciones")
            tableMapping.ColumnMappings.Add("PassWord_Consumiciones", "PassWord_Consumiciones")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Config_PuestaAceroDis] WHERE (([Codigo] = @Original_Codigo) A"& _ 
                "ND ([Opcion_Puesta_A_Cero_Perchas] = @Original_Opcion_Puesta_A_Cero_Perchas) AN"& _ 
                "D ([Dias_Antes_Perchas] = @Original_Dias_Antes_Perchas) AND ([PassWord_Perchas]"& _ 
                " = @Original_PassWord_Perchas) AND ([Opcion_Puesta_A_Cero_Consumiciones] = @Orig"& _ 
                "inal_Opcion_Puesta_A_Cero_Consumiciones) AND ([Dias_Antes_Consumiciones] = @Orig"& _ 
                "inal_Dias_Antes_Consumiciones) AND ([PassWord_Consumiciones] = @Original_PassWor"& _ 
                "d_Consumiciones))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_Puesta_A_Cero_Perchas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Puesta_A_Cero_Perchas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Antes_Perchas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Dias_Antes_Perchas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord_Perchas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord_Perchas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_Puesta_A_Cero_Consumiciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Puesta_A_Cero_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Antes_Consumiciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Dias_Antes_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord_Consumiciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Config_PuestaAceroDis] ([Codigo], [Opcion_Puesta_A_Cero_Perch"& _ 
                "as], [Dias_Antes_Perchas], [PassWord_Perchas], [Opcion_Puesta_A_Cero_Consumicio"& _ 
                "nes], [Dias_Antes_Consumiciones], [PassWord_Consumiciones]) VALUES (@Codigo, @Op"& _ 
                "cion_Puesta_A_Cero_Perchas, @Dias_Antes_Perchas, @PassWord_Perchas, @Opcion_Pues"& _ 
                "ta_A_Cero_Consumiciones, @Dias_Antes_Consumiciones, @PassWord_Consumiciones);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Opcion_Puesta_A_Cero_Pe"& _ 
                "rchas, Dias_Antes_Perchas, PassWord_Perchas, Opcion_Puesta_A_Cero_Consumiciones,"& _ 
                " Dias_Antes_Consumiciones, PassWord_Consumiciones FROM Config_PuestaAceroDis WHE"& _ 
                "RE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_Puesta_A_Cero_Perchas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Puesta_A_Cero_Perchas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Antes_Perchas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Dias_Antes_Perchas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord_Perchas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord_Perchas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_Puesta_A_Cero_Consumiciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Puesta_A_Cero_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Antes_Consumiciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Dias_Antes_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord_Consumiciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Config_PuestaAceroDis] SET [Codigo] = @Codigo, [Opcion_Puesta_A_Ce"& _ 
                "ro_Perchas] = @Opcion_Puesta_A_Cero_Perchas, [Dias_Antes_Perchas] = @Dias_Antes"& _ 
                "_Perchas, [PassWord_Perchas] = @PassWord_Perchas, [Opcion_Puesta_A_Cero_Consumic"& _ 
                "iones] = @Opcion_Puesta_A_Cero_Consumiciones, [Dias_Antes_Consumiciones] = @Dias"& _ 
                "_Antes_Consumiciones, [PassWord_Consumiciones] = @PassWord_Consumiciones WHERE ("& _ 
                "([Codigo] = @Original_Codigo) AND ([Opcion_Puesta_A_Cero_Perchas] = @Original_Op"& _ 
                "cion_Puesta_A_Cero_Perchas) AND ([Dias_Antes_Perchas] = @Original_Dias_Antes_Per"& _ 
                "chas) AND ([PassWord_Perchas] = @Original_PassWord_Perchas) AND ([Opcion_Puesta_"& _ 
                "A_Cero_Consumiciones] = @Original_Opcion_Puesta_A_Cero_Consumiciones) AND ([Dias"& _ 
                "_Antes_Consumiciones] = @Original_Dias_Antes_Consumiciones) AND ([PassWord_Consu"& _ 
                "miciones] = @Original_PassWord_Consumiciones));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Opc"& _ 
                "ion_Puesta_A_Cero_Perchas, Dias_Antes_Perchas, PassWord_Perchas, Opcion_Puesta_A"& _ 
                "_Cero_Consumiciones, Dias_Antes_Consumiciones, PassWord_Consumiciones FROM Confi"& _ 
                "g_PuestaAceroDis WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_Puesta_A_Cero_Perchas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Puesta_A_Cero_Perchas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Antes_Perchas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Dias_Antes_Perchas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord_Perchas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord_Perchas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_Puesta_A_Cero_Consumiciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Puesta_A_Cero_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Antes_Consumiciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Dias_Antes_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord_Consumiciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_Puesta_A_Cero_Perchas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Puesta_A_Cero_Perchas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Antes_Perchas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Dias_Antes_Perchas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord_Perchas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord_Perchas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_Puesta_A_Cero_Consumiciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Puesta_A_Cero_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Antes_Consumiciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Dias_Antes_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord_Consumiciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Opcion_Puesta_A_Cero_Perchas, Dias_Antes_Perchas, PassWord_Perchas"& _ 
                ", Opcion_Puesta_A_Cero_Consumiciones, Dias_Antes_Consumiciones, PassWord_Consumi"& _ 
                "ciones FROM dbo.Config_PuestaAceroDis"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfig_PuestaACeroDis.Config_PuestaAceroDisDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfig_PuestaACeroDis.Config_PuestaAceroDisDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfig_PuestaACeroDis.Config_PuestaAceroDisDataTable = New DsConfig_PuestaACeroDis.Config_PuestaAceroDisDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfig_PuestaACeroDis.Config_PuestaAceroDisDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfig_PuestaACeroDis) As Integer
            Return Me.Adapter.Update(dataSet, "Config_PuestaAceroDis")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Opcion_Puesta_A_Cero_Perchas As Decimal, ByVal Original_Dias_Antes_Perchas As Decimal, ByVal Original_PassWord_Perchas As String, ByVal Original_Opcion_Puesta_A_Cero_Consumiciones As Decimal, ByVal Original_Dias_Antes_Consumiciones As Decimal, ByVal Original_PassWord_Consumiciones As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Opcion_Puesta_A_Cero_Perchas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Dias_Antes_Perchas,Decimal)
            If (Original_PassWord_Perchas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PassWord_Perchas")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_PassWord_Perchas,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Opcion_Puesta_A_Cero_Consumiciones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Dias_Antes_Consumiciones,Decimal)
            If (Original_PassWord_Consumiciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PassWord_Consumiciones")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PassWord_Consumiciones,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Opcion_Puesta_A_Cero_Perchas As Decimal, ByVal Dias_Antes_Perchas As Decimal, ByVal PassWord_Perchas As String, ByVal Opcion_Puesta_A_Cero_Consumiciones As Decimal, ByVal Dias_Antes_Consumiciones As Decimal, ByVal PassWord_Consumiciones As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Opcion_Puesta_A_Cero_Perchas,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Dias_Antes_Perchas,Decimal)
            If (PassWord_Perchas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassWord_Perchas")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PassWord_Perchas,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Opcion_Puesta_A_Cero_Consumiciones,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Dias_Antes_Consumiciones,Decimal)
            If (PassWord_Consumiciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassWord_Consumiciones")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PassWord_Consumiciones,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Opcion_Puesta_A_Cero_Perchas As Decimal, ByVal Dias_Antes_Perchas As Decimal, ByVal PassWord_Perchas As String, ByVal Opcion_Puesta_A_Cero_Consumiciones As Decimal, ByVal Dias_Antes_Consumiciones As Decimal, ByVal PassWord_Consumiciones As String, ByVal Original_Codigo As Decimal, ByVal Original_Opcion_Puesta_A_Cero_Perchas As Decimal, ByVal Original_Dias_Antes_Perchas As Decimal, ByVal Original_PassWord_Perchas As String, ByVal Original_Opcion_Puesta_A_Cero_Consumiciones As Decimal, ByVal Original_Dias_Antes_Consumiciones As Decimal, ByVal Original_PassWord_Consumiciones As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Opcion_Puesta_A_Cero_Perchas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Dias_Antes_Perchas,Decimal)
            If (PassWord_Perchas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassWord_Perchas")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PassWord_Perchas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Opcion_Puesta_A_Cero_Consumiciones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Dias_Antes_Consumiciones,Decimal)
            If (PassWord_Consumiciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassWord_Consumiciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PassWord_Consumiciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_Opcion_Puesta_A_Cero_Perchas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_Dias_Antes_Perchas,Decimal)
            If (Original_PassWord_Perchas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PassWord_Perchas")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_PassWord_Perchas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Opcion_Puesta_A_Cero_Consumiciones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Dias_Antes_Consumiciones,Decimal)
            If (Original_PassWord_Consumiciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PassWord_Consumiciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_PassWord_Consumiciones,String)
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
        Public Overloads Overridable Function Update(ByVal Opcion_Puesta_A_Cero_Perchas As Decimal, ByVal Dias_Antes_Perchas As Decimal, ByVal PassWord_Perchas As String, ByVal Opcion_Puesta_A_Cero_Consumiciones As Decimal, ByVal Dias_Antes_Consumiciones As Decimal, ByVal PassWord_Consumiciones As String, ByVal Original_Codigo As Decimal, ByVal Original_Opcion_Puesta_A_Cero_Perchas As Decimal, ByVal Original_Dias_Antes_Perchas As Decimal, ByVal Original_PassWord_Perchas As String, ByVal Original_Opcion_Puesta_A_Cero_Consumiciones As Decimal, ByVal Original_Dias_Antes_Consumiciones As Decimal, ByVal Original_PassWord_Consumiciones As String) As Integer
            Return Me.Update(Original_Codigo, Opcion_Puesta_A_Cero_Perchas, Dias_Antes_Perchas, PassWord_Perchas, Opcion_Puesta_A_Cero_Consumiciones, Dias_Antes_Consumiciones, PassWord_Consumiciones, Original_Codigo, Original_Opcion_Puesta_A_Cero_Perchas, Original_Dias_Antes_Perchas, Original_PassWord_Perchas, Original_Opcion_Puesta_A_Cero_Consumiciones, Original_Dias_Antes_Consumiciones, Original_PassWord_Consumiciones)
        End Function
    End Class
    
End Namespace
