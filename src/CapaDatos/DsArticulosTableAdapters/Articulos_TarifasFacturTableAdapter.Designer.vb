Namespace DsArticulosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Articulos_TarifasFacturTableAdapter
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
            tableMapping.DataSetTable = "Articulos_TarifasFactur"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Codigo_Tarifa", "Codigo_Tarifa")
            tableMapping.ColumnMappings.Add("Precio_Sin_IVA", "Precio_Sin_IVA")
            tableMapping.ColumnMappings.Add("Precio_Con_IVA", "Precio_Con_IVA")
            tableMapping.ColumnMappings.Add("Dto1", "Dto1")
            tableMapping.ColumnMappings.Add("Dto2", "Dto2")
            tableMapping.ColumnMappings.Add("Comision1", "Comision1")
            tableMapping.ColumnMappings.Add("Comision2", "Comision2")
            tableMapping.ColumnMappings.Add("Comision3", "Comision3")
            tableMapping.ColumnMappings.Add("Comision4", "Comision4")
            tableMapping.ColumnMappings.Add("Comision5", "Comision5")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Articulos_TarifasFactur] WHERE (([Codigo] = @Original_Codigo) AND (["& _ 
                "Linea] = @Original_Linea) AND ([Codigo_Tarifa] = @Original_Codigo_Tarifa) AND (["& _ 
                "Precio_Sin_IVA] = @Original_Precio_Sin_IVA) AND ([Precio_Con_IVA] = @Original_Pr"& _ 
                "ecio_Con_IVA) AND ([Dto1] = @Original_Dto1) AND ([Dto2] = @Original_Dto2) AND (["& _ 
                "Comision1] = @Original_Comision1) AND ([Comision2] = @Original_Comision2) AND (["& _ 
                "Comision3] = @Original_Comision3) AND ([Comision4] = @Original_Comision4) AND (["& _ 
                "Comision5] = @Original_Comision5))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Tarifa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Tarifa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Sin_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Sin_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Con_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Con_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Articulos_TarifasFactur] ([Codigo], [Linea], [Codigo_Tarifa], [Preci"& _ 
                "o_Sin_IVA], [Precio_Con_IVA], [Dto1], [Dto2], [Comision1], [Comision2], [Comisio"& _ 
                "n3], [Comision4], [Comision5]) VALUES (@Codigo, @Linea, @Codigo_Tarifa, @Precio_"& _ 
                "Sin_IVA, @Precio_Con_IVA, @Dto1, @Dto2, @Comision1, @Comision2, @Comision3, @Com"& _ 
                "ision4, @Comision5);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Codigo_Tarifa, Precio_Sin_IVA, Precio_Con_"& _ 
                "IVA, Dto1, Dto2, Comision1, Comision2, Comision3, Comision4, Comision5 FROM Arti"& _ 
                "culos_TarifasFactur WHERE (Codigo = @Codigo) AND (Linea = @Linea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Tarifa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Tarifa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Sin_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Sin_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Con_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Con_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Articulos_TarifasFactur] SET [Codigo] = @Codigo, [Linea] = @Linea, [Codi"& _ 
                "go_Tarifa] = @Codigo_Tarifa, [Precio_Sin_IVA] = @Precio_Sin_IVA, [Precio_Con_IVA"& _ 
                "] = @Precio_Con_IVA, [Dto1] = @Dto1, [Dto2] = @Dto2, [Comision1] = @Comision1, ["& _ 
                "Comision2] = @Comision2, [Comision3] = @Comision3, [Comision4] = @Comision4, [Co"& _ 
                "mision5] = @Comision5 WHERE (([Codigo] = @Original_Codigo) AND ([Linea] = @Origi"& _ 
                "nal_Linea) AND ([Codigo_Tarifa] = @Original_Codigo_Tarifa) AND ([Precio_Sin_IVA]"& _ 
                " = @Original_Precio_Sin_IVA) AND ([Precio_Con_IVA] = @Original_Precio_Con_IVA) A"& _ 
                "ND ([Dto1] = @Original_Dto1) AND ([Dto2] = @Original_Dto2) AND ([Comision1] = @O"& _ 
                "riginal_Comision1) AND ([Comision2] = @Original_Comision2) AND ([Comision3] = @O"& _ 
                "riginal_Comision3) AND ([Comision4] = @Original_Comision4) AND ([Comision5] = @Or"& _ 
                "iginal_Comision5));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Codigo_Tarifa, Precio_Sin_IVA, Precio_Co"& _ 
                "n_IVA, Dto1, Dto2, Comision1, Comision2, Comision3, Comision4, Comision5 FROM Ar"& _ 
                "ticulos_TarifasFactur WHERE (Codigo = @Codigo) AND (Linea = @Linea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Tarifa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Tarifa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Sin_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Sin_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Con_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Con_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comision5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Tarifa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Tarifa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Sin_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Sin_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Con_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Con_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comision5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Comision5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Linea, Codigo_Tarifa, Precio_Sin_IVA, Precio_Con_IVA, Dto1, Dto2, "& _ 
                "Comision1, Comision2, Comision3, Comision4, Comision5 FROM Articulos_TarifasFact"& _ 
                "ur"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsArticulos.Articulos_TarifasFacturDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsArticulos.Articulos_TarifasFacturDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsArticulos.Articulos_TarifasFacturDataTable = New DsArticulos.Articulos_TarifasFacturDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsArticulos.Articulos_TarifasFacturDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsArticulos) As Integer
            Return Me.Adapter.Update(dataSet, "Articulos_TarifasFactur")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Tarifa As Decimal, ByVal Original_Precio_Sin_IVA As Decimal, ByVal Original_Precio_Con_IVA As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Comision1 As Decimal, ByVal Original_Comision2 As Decimal, ByVal Original_Comision3 As Decimal, ByVal Original_Comision4 As Decimal, ByVal Original_Comision5 As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Codigo_Tarifa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Precio_Sin_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Precio_Con_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Dto1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Dto2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Comision1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Comision2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Comision3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Comision4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Comision5,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Tarifa As Decimal, ByVal Precio_Sin_IVA As Decimal, ByVal Precio_Con_IVA As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Comision1 As Decimal, ByVal Comision2 As Decimal, ByVal Comision3 As Decimal, ByVal Comision4 As Decimal, ByVal Comision5 As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Codigo_Tarifa,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Precio_Sin_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Precio_Con_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Dto1,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Dto2,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Comision1,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Comision2,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Comision3,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Comision4,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Comision5,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Tarifa As Decimal, ByVal Precio_Sin_IVA As Decimal, ByVal Precio_Con_IVA As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Comision1 As Decimal, ByVal Comision2 As Decimal, ByVal Comision3 As Decimal, ByVal Comision4 As Decimal, ByVal Comision5 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Tarifa As Decimal, ByVal Original_Precio_Sin_IVA As Decimal, ByVal Original_Precio_Con_IVA As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Comision1 As Decimal, ByVal Original_Comision2 As Decimal, ByVal Original_Comision3 As Decimal, ByVal Original_Comision4 As Decimal, ByVal Original_Comision5 As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Codigo_Tarifa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Precio_Sin_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Precio_Con_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Dto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Dto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Comision1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Comision2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Comision3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Comision4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Comision5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Codigo_Tarifa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Precio_Sin_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Precio_Con_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Dto1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Dto2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Comision1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Comision2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Comision3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Comision4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Comision5,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Codigo_Tarifa As Decimal, ByVal Precio_Sin_IVA As Decimal, ByVal Precio_Con_IVA As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Comision1 As Decimal, ByVal Comision2 As Decimal, ByVal Comision3 As Decimal, ByVal Comision4 As Decimal, ByVal Comision5 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Tarifa As Decimal, ByVal Original_Precio_Sin_IVA As Decimal, ByVal Original_Precio_Con_IVA As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Comision1 As Decimal, ByVal Original_Comision2 As Decimal, ByVal Original_Comision3 As Decimal, ByVal Original_Comision4 As Decimal, ByVal Original_Comision5 As Decimal) As Integer
            Return Me.Update(Original_Codigo, Original_Linea, Codigo_Tarifa, Precio_Sin_IVA, Precio_Con_IVA, Dto1, Dto2, Comision1, Comision2, Comision3, Comision4, Comision5, Original_Codigo, Original_Linea, Original_Codigo_Tarifa, Original_Precio_Sin_IVA, Original_Precio_Con_IVA, Original_Dto1, Original_Dto2, Original_Comision1, Original_Comision2, Original_Comision3, Original_Comision4, Original_Comision5)
        End Function
    End Class
    
End Namespace
