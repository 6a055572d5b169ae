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
    Public Class Articulos_TyCTableAdapter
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
            tableMapping.DataSetTable = "Articulos_TyC"
            tableMapping.ColumnMappings.Add("Articulo", "Articulo")
            tableMapping.ColumnMappings.Add("D1", "D1")
            tableMapping.ColumnMappings.Add("D2", "D2")
            tableMapping.ColumnMappings.Add("D3", "D3")
            tableMapping.ColumnMappings.Add("PVP1", "PVP1")
            tableMapping.ColumnMappings.Add("PVP2", "PVP2")
            tableMapping.ColumnMappings.Add("PVP3", "PVP3")
            tableMapping.ColumnMappings.Add("PVP4", "PVP4")
            tableMapping.ColumnMappings.Add("PVP5", "PVP5")
            tableMapping.ColumnMappings.Add("PReb1", "PReb1")
            tableMapping.ColumnMappings.Add("DtoReb1", "DtoReb1")
            tableMapping.ColumnMappings.Add("PReb2", "PReb2")
            tableMapping.ColumnMappings.Add("DtoReb2", "DtoReb2")
            tableMapping.ColumnMappings.Add("PReb3", "PReb3")
            tableMapping.ColumnMappings.Add("DtoReb3", "DtoReb3")
            tableMapping.ColumnMappings.Add("CodigoAlternativo", "CodigoAlternativo")
            tableMapping.ColumnMappings.Add("CodigoAlternativoBDP", "CodigoAlternativoBDP")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Articulos_TyC] WHERE (([Articulo] = @Original_Articulo) AND ([D1] = "& _ 
                "@Original_D1) AND ([D2] = @Original_D2) AND ([D3] = @Original_D3) AND ([PVP1] = "& _ 
                "@Original_PVP1) AND ([PVP2] = @Original_PVP2) AND ([PVP3] = @Original_PVP3) AND "& _ 
                "([PVP4] = @Original_PVP4) AND ([PVP5] = @Original_PVP5) AND ([PReb1] = @Original_"& _ 
                "PReb1) AND ([DtoReb1] = @Original_DtoReb1) AND ([PReb2] = @Original_PReb2) AND (["& _ 
                "DtoReb2] = @Original_DtoReb2) AND ([PReb3] = @Original_PReb3) AND ([DtoReb3] = @O"& _ 
                "riginal_DtoReb3) AND ([CodigoAlternativo] = @Original_CodigoAlternativo) AND ([C"& _ 
                "odigoAlternativoBDP] = @Original_CodigoAlternativoBDP))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PReb1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtoReb1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PReb2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtoReb2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PReb3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtoReb3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoAlternativo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAlternativo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoAlternativoBDP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAlternativoBDP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Articulos_TyC] ([Articulo], [D1], [D2], [D3], [PVP1], [PVP2], [PVP3]"& _ 
                ", [PVP4], [PVP5], [PReb1], [DtoReb1], [PReb2], [DtoReb2], [PReb3], [DtoReb3], [Co"& _ 
                "digoAlternativo]) VALUES (@Articulo, @D1, @D2, @D3, @PVP1, @PVP2, @PVP3, @PVP4, "& _ 
                "@PVP5, @PReb1, @DtoReb1, @PReb2, @DtoReb2, @PReb3, @DtoReb3, @CodigoAlternativo);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Articulo, D1, D2, D3, PVP1, PVP2, PVP3, PVP4, PVP5, PReb1, D"& _ 
                "toReb1, PReb2, DtoReb2, PReb3, DtoReb3, CodigoAlternativo, CodigoAlternativoBDP "& _ 
                "FROM Articulos_TyC WHERE (Articulo = @Articulo) AND (D1 = @D1) AND (D2 = @D2) AN"& _ 
                "D (D3 = @D3)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PReb1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoReb1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PReb2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoReb2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PReb3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoReb3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoAlternativo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAlternativo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Articulos_TyC] SET [Articulo] = @Articulo, [D1] = @D1, [D2] = @D2, [D3] ="& _ 
                " @D3, [PVP1] = @PVP1, [PVP2] = @PVP2, [PVP3] = @PVP3, [PVP4] = @PVP4, [PVP5] = @P"& _ 
                "VP5, [PReb1] = @PReb1, [DtoReb1] = @DtoReb1, [PReb2] = @PReb2, [DtoReb2] = @DtoRe"& _ 
                "b2, [PReb3] = @PReb3, [DtoReb3] = @DtoReb3, [CodigoAlternativo] = @CodigoAlternat"& _ 
                "ivo WHERE (([Articulo] = @Original_Articulo) AND ([D1] = @Original_D1) AND ([D2]"& _ 
                " = @Original_D2) AND ([D3] = @Original_D3) AND ([PVP1] = @Original_PVP1) AND (["& _ 
                "PVP2] = @Original_PVP2) AND ([PVP3] = @Original_PVP3) AND ([PVP4] = @Original_PV"& _ 
                "P4) AND ([PVP5] = @Original_PVP5) AND ([PReb1] = @Original_PReb1) AND ([DtoReb1]"& _ 
                " = @Original_DtoReb1) AND ([PReb2] = @Original_PReb2) AND ([DtoReb2] = @Original"& _ 
                "_DtoReb2) AND ([PReb3] = @Original_PReb3) AND ([DtoReb3] = @Original_DtoReb3) AN"& _ 
                "D ([CodigoAlternativo] = @Original_CodigoAlternativo) AND ([CodigoAlternativoBDP"& _ 
                "] = @Original_CodigoAlternativoBDP));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Articulo, D1, D2, D3, P"& _ 
                "VP1, PVP2, PVP3, PVP4, PVP5, PReb1, DtoReb1, PReb2, DtoReb2, PReb3, DtoReb3, Codig"& _ 
                "oAlternativo, CodigoAlternativoBDP FROM Articulos_TyC WHERE (Articulo = @Articulo"& _ 
                ") AND (D1 = @D1) AND (D2 = @D2) AND (D3 = @D3)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PReb1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoReb1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PReb2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoReb2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PReb3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoReb3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoAlternativo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAlternativo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PReb1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtoReb1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PReb2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtoReb2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PReb3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PReb3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtoReb3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "DtoReb3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoAlternativo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAlternativo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoAlternativoBDP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAlternativoBDP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Articulo, D1, D2, D3, PVP1, PVP2, PVP3, PVP4, PVP5, PReb1, DtoReb1, PReb2,"& _ 
                " DtoReb2, PReb3, DtoReb3, CodigoAlternativo, CodigoAlternativoBDP FROM Articulos"& _ 
                "_TyC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsArticulos.Articulos_TyCDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsArticulos.Articulos_TyCDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsArticulos.Articulos_TyCDataTable = New DsArticulos.Articulos_TyCDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsArticulos.Articulos_TyCDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsArticulos) As Integer
            Return Me.Adapter.Update(dataSet, "Articulos_TyC")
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
        Public Overloads Overridable Function Delete(ByVal Original_Articulo As Decimal, ByVal Original_D1 As Decimal, ByVal Original_D2 As Decimal, ByVal Original_D3 As Decimal, ByVal Original_PVP1 As Decimal, ByVal Original_PVP2 As Decimal, ByVal Original_PVP3 As Decimal, ByVal Original_PVP4 As Decimal, ByVal Original_PVP5 As Decimal, ByVal Original_PReb1 As Decimal, ByVal Original_DtoReb1 As Decimal, ByVal Original_PReb2 As Decimal, ByVal Original_DtoReb2 As Decimal, ByVal Original_PReb3 As Decimal, ByVal Original_DtoReb3 As Decimal, ByVal Original_CodigoAlternativo As String, ByVal Original_CodigoAlternativoBDP As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Articulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_D1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_D2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_D3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_PVP1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_PVP2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PVP3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PVP4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PVP5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_PReb1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_DtoReb1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PReb2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_DtoReb2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_PReb3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_DtoReb3,Decimal)
            If (Original_CodigoAlternativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoAlternativo")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_CodigoAlternativo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_CodigoAlternativoBDP,Integer)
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
        Public Overloads Overridable Function Insert(ByVal Articulo As Decimal, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal, ByVal PReb1 As Decimal, ByVal DtoReb1 As Decimal, ByVal PReb2 As Decimal, ByVal DtoReb2 As Decimal, ByVal PReb3 As Decimal, ByVal DtoReb3 As Decimal, ByVal CodigoAlternativo As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Articulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(D1,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(D2,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(D3,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(PVP1,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(PVP2,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(PVP3,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PVP4,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(PVP5,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(PReb1,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(DtoReb1,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(PReb2,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(DtoReb2,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(PReb3,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(DtoReb3,Decimal)
            If (CodigoAlternativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoAlternativo")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(CodigoAlternativo,String)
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
        Public Overloads Overridable Function Update(ByVal Articulo As Decimal, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal, ByVal PReb1 As Decimal, ByVal DtoReb1 As Decimal, ByVal PReb2 As Decimal, ByVal DtoReb2 As Decimal, ByVal PReb3 As Decimal, ByVal DtoReb3 As Decimal, ByVal CodigoAlternativo As String, ByVal Original_Articulo As Decimal, ByVal Original_D1 As Decimal, ByVal Original_D2 As Decimal, ByVal Original_D3 As Decimal, ByVal Original_PVP1 As Decimal, ByVal Original_PVP2 As Decimal, ByVal Original_PVP3 As Decimal, ByVal Original_PVP4 As Decimal, ByVal Original_PVP5 As Decimal, ByVal Original_PReb1 As Decimal, ByVal Original_DtoReb1 As Decimal, ByVal Original_PReb2 As Decimal, ByVal Original_DtoReb2 As Decimal, ByVal Original_PReb3 As Decimal, ByVal Original_DtoReb3 As Decimal, ByVal Original_CodigoAlternativo As String, ByVal Original_CodigoAlternativoBDP As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(D1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(D2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(D3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PVP1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PVP2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PVP3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PVP4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PVP5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PReb1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DtoReb1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PReb2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DtoReb2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PReb3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DtoReb3,Decimal)
            If (CodigoAlternativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoAlternativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CodigoAlternativo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_D1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_D2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_D3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_PVP1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_PVP2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_PVP3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_PVP4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_PVP5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_PReb1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_DtoReb1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_PReb2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_DtoReb2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_PReb3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_DtoReb3,Decimal)
            If (Original_CodigoAlternativo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoAlternativo")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_CodigoAlternativo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_CodigoAlternativoBDP,Integer)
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
        Public Overloads Overridable Function Update(ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal, ByVal PReb1 As Decimal, ByVal DtoReb1 As Decimal, ByVal PReb2 As Decimal, ByVal DtoReb2 As Decimal, ByVal PReb3 As Decimal, ByVal DtoReb3 As Decimal, ByVal CodigoAlternativo As String, ByVal Original_Articulo As Decimal, ByVal Original_D1 As Decimal, ByVal Original_D2 As Decimal, ByVal Original_D3 As Decimal, ByVal Original_PVP1 As Decimal, ByVal Original_PVP2 As Decimal, ByVal Original_PVP3 As Decimal, ByVal Original_PVP4 As Decimal, ByVal Original_PVP5 As Decimal, ByVal Original_PReb1 As Decimal, ByVal Original_DtoReb1 As Decimal, ByVal Original_PReb2 As Decimal, ByVal Original_DtoReb2 As Decimal, ByVal Original_PReb3 As Decimal, ByVal Original_DtoReb3 As Decimal, ByVal Original_CodigoAlternativo As String, ByVal Original_CodigoAlternativoBDP As Integer) As Integer
            Return Me.Update(Original_Articulo, Original_D1, Original_D2, Original_D3, PVP1, PVP2, PVP3, PVP4, PVP5, PReb1, DtoReb1, PReb2, DtoReb2, PReb3, DtoReb3, CodigoAlternativo, Original_Articulo, Original_D1, Original_D2, Original_D3, Original_PVP1, Original_PVP2, Original_PVP3, Original_PVP4, Original_PVP5, Original_PReb1, Original_DtoReb1, Original_PReb2, Original_DtoReb2, Original_PReb3, Original_DtoReb3, Original_CodigoAlternativo, Original_CodigoAlternativoBDP)
        End Function
    End Class
    
End Namespace
