Namespace DsMonedaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class MonedasTableAdapter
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
            tableMapping.DataSetTable = "Monedas"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Moneda1", "Moneda1")
            tableMapping.ColumnMappings.Add("Moneda2", "Moneda2")
            tableMapping.ColumnMappings.Add("Moneda3", "Moneda3")
            tableMapping.ColumnMappings.Add("Moneda4", "Moneda4")
            tableMapping.ColumnMappings.Add("Moneda5", "Moneda5")
            tableMapping.ColumnMappings.Add("Moneda6", "Moneda6")
            tableMapping.ColumnMappings.Add("Moneda7", "Moneda7")
            tableMapping.ColumnMappings.Add("Moneda8", "Moneda8")
            tableMapping.ColumnMappings.Add("Moneda9", "Moneda9")
            tableMapping.ColumnMappings.Add("Moneda10", "Moneda10")
            tableMapping.ColumnMappings.Add("Moneda11", "Moneda11")
            tableMapping.ColumnMappings.Add("Moneda12", "Moneda12")
            tableMapping.ColumnMappings.Add("Moneda13", "Moneda13")
            tableMapping.ColumnMappings.Add("Moneda14", "Moneda14")
            tableMapping.ColumnMappings.Add("Moneda15", "Moneda15")
            tableMapping.ColumnMappings.Add("Moneda16", "Moneda16")
            tableMapping.ColumnMappings.Add("Moneda17", "Moneda17")
            tableMapping.ColumnMappings.Add("Moneda18", "Moneda18")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar1", "Unidad_Multiplicar1")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar2", "Unidad_Multiplicar2")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar3", "Unidad_Multiplicar3")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar4", "Unidad_Multiplicar4")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar5", "Unidad_Multiplicar5")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar6", "Unidad_Multiplicar6")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar7", "Unidad_Multiplicar7")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar8", "Unidad_Multiplicar8")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar9", "Unidad_Multiplicar9")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar10", "Unidad_Multiplicar10")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar11", "Unidad_Multiplicar11")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar12", "Unidad_Multiplicar12")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar13", "Unidad_Multiplicar13")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar14", "Unidad_Multiplicar14")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar15", "Unidad_Multiplicar15")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar16", "Unidad_Multiplicar16")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar17", "Unidad_Multiplicar17")
            tableMapping.ColumnMappings.Add("Unidad_Multiplicar18", "Unidad_Multiplicar18")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Monedas] WHERE (([Codigo] = @Original_Codigo) AND ([Moneda1] ="& _ 
                " @Original_Moneda1) AND ([Moneda2] = @Original_Moneda2) AND ([Moneda3] = @Origin"& _ 
                "al_Moneda3) AND ([Moneda4] = @Original_Moneda4) AND ([Moneda5] = @Original_Moned"& _ 
                "a5) AND ([Moneda6] = @Original_Moneda6) AND ([Moneda7] = @Original_Moneda7) AND "& _ 
                "([Moneda8] = @Original_Moneda8) AND ([Moneda9] = @Original_Moneda9) AND ([Moneda"& _ 
                "10] = @Original_Moneda10) AND ([Moneda11] = @Original_Moneda11) AND ([Moneda12] "& _ 
                "= @Original_Moneda12) AND ([Moneda13] = @Original_Moneda13) AND ([Moneda14] = @O"& _ 
                "riginal_Moneda14) AND ([Moneda15] = @Original_Moneda15) AND ([Moneda16] = @Origi"& _ 
                "nal_Moneda16) AND ([Moneda17] = @Original_Moneda17) AND ([Moneda18] = @Original_"& _ 
                "Moneda18) AND ([Unidad_Multiplicar1] = @Original_Unidad_Multiplicar1) AND ([Unid"& _ 
                "ad_Multiplicar2] = @Original_Unidad_Multiplicar2) AND ([Unidad_Multiplicar3] = @"& _ 
                "Original_Unidad_Multiplicar3) AND ([Unidad_Multiplicar4] = @Original_Unidad_Mult"& _ 
                "iplicar4) AND ([Unidad_Multiplicar5] = @Original_Unidad_Multiplicar5) AND ([Unid"& _ 
                "ad_Multiplicar6] = @Original_Unidad_Multiplicar6) AND ([Unidad_Multiplicar7] = @"& _ 
                "Original_Unidad_Multiplicar7) AND ([Unidad_Multiplicar8] = @Original_Unidad_Mult"& _ 
                "iplicar8) AND ([Unidad_Multiplicar9] = @Original_Unidad_Multiplicar9) AND ([Unid"& _ 
                "ad_Multiplicar10] = @Original_Unidad_Multiplicar10) AND ([Unidad_Multiplicar11] "& _ 
                "= @Original_Unidad_Multiplicar11) AND ([Unidad_Multiplicar12] = @Original_Unidad"& _ 
                "_Multiplicar12) AND ([Unidad_Multiplicar13] = @Original_Unidad_Multiplicar13) AN"& _ 
                "D ([Unidad_Multiplicar14] = @Original_Unidad_Multiplicar14) AND ([Unidad_Multipl"& _ 
                "icar15] = @Original_Unidad_Multiplicar15) AND ([Unidad_Multiplicar16] = @Origina"& _ 
                "l_Unidad_Multiplicar16) AND ([Unidad_Multiplicar17] = @Original_Unidad_Multiplic"& _ 
                "ar17) AND ([Unidad_Multiplicar18] = @Original_Unidad_Multiplicar18))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda11", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda12", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda13", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda14", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda15", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda16", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda17", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda18", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar10", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar11", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar12", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar13", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar14", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar15", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar16", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar17", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar18", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Monedas] ([Codigo], [Moneda1], [Moneda2], [Moneda3], [Moneda4]"& _ 
                ", [Moneda5], [Moneda6], [Moneda7], [Moneda8], [Moneda9], [Moneda10], [Moneda11],"& _ 
                " [Moneda12], [Moneda13], [Moneda14], [Moneda15], [Moneda16], [Moneda17], [Moneda"& _ 
                "18], [Unidad_Multiplicar1], [Unidad_Multiplicar2], [Unidad_Multiplicar3], [Unida"& _ 
                "d_Multiplicar4], [Unidad_Multiplicar5], [Unidad_Multiplicar6], [Unidad_Multiplic"& _ 
                "ar7], [Unidad_Multiplicar8], [Unidad_Multiplicar9], [Unidad_Multiplicar10], [Uni"& _ 
                "dad_Multiplicar11], [Unidad_Multiplicar12], [Unidad_Multiplicar13], [Unidad_Mult"& _ 
                "iplicar14], [Unidad_Multiplicar15], [Unidad_Multiplicar16], [Unidad_Multiplicar1"& _ 
                "7], [Unidad_Multiplicar18]) VALUES (@Codigo, @Moneda1, @Moneda2, @Moneda3, @Mone"& _ 
                "da4, @Moneda5, @Moneda6, @Moneda7, @Moneda8, @Moneda9, @Moneda10, @Moneda11, @Mo"& _ 
                "neda12, @Moneda13, @Moneda14, @Moneda15, @Moneda16, @Moneda17, @Moneda18, @Unida"& _ 
                "d_Multiplicar1, @Unidad_Multiplicar2, @Unidad_Multiplicar3, @Unidad_Multiplicar4"& _ 
                ", @Unidad_Multiplicar5, @Unidad_Multiplicar6, @Unidad_Multiplicar7, @Unidad_Mult"& _ 
                "iplicar8, @Unidad_Multiplicar9, @Unidad_Multiplicar10, @Unidad_Multiplicar11, @U"& _ 
                "nidad_Multiplicar12, @Unidad_Multiplicar13, @Unidad_Multiplicar14, @Unidad_Multi"& _ 
                "plicar15, @Unidad_Multiplicar16, @Unidad_Multiplicar17, @Unidad_Multiplicar18);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT Codigo, Moneda1, Moneda2, Moneda3, Moneda4, Moneda5, Moneda6, Moneda7, Mo"& _ 
                "neda8, Moneda9, Moneda10, Moneda11, Moneda12, Moneda13, Moneda14, Moneda15, Mone"& _ 
                "da16, Moneda17, Moneda18, Unidad_Multiplicar1, Unidad_Multiplicar2, Unidad_Multi"& _ 
                "plicar3, Unidad_Multiplicar4, Unidad_Multiplicar5, Unidad_Multiplicar6, Unidad_M"& _ 
                "ultiplicar7, Unidad_Multiplicar8, Unidad_Multiplicar9, Unidad_Multiplicar10, Uni"& _ 
                "dad_Multiplicar11, Unidad_Multiplicar12, Unidad_Multiplicar13, Unidad_Multiplica"& _ 
                "r14, Unidad_Multiplicar15, Unidad_Multiplicar16, Unidad_Multiplicar17, Unidad_Mu"& _ 
                "ltiplicar18 FROM Monedas WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda11", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda12", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda13", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda14", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda15", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda16", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda17", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda18", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar10", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar11", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar12", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar13", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar14", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar15", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar16", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar17", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar18", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Monedas] SET [Codigo] = @Codigo, [Moneda1] = @Moneda1, [Moneda2] = "& _ 
                "@Moneda2, [Moneda3] = @Moneda3, [Moneda4] = @Moneda4, [Moneda5] = @Moneda5, [Mon"& _ 
                "eda6] = @Moneda6, [Moneda7] = @Moneda7, [Moneda8] = @Moneda8, [Moneda9] = @Moned"& _ 
                "a9, [Moneda10] = @Moneda10, [Moneda11] = @Moneda11, [Moneda12] = @Moneda12, [Mon"& _ 
                "eda13] = @Moneda13, [Moneda14] = @Moneda14, [Moneda15] = @Moneda15, [Moneda16] = "& _ 
                "@Moneda16, [Moneda17] = @Moneda17, [Moneda18] = @Moneda18, [Unidad_Multiplicar1]"& _ 
                " = @Unidad_Multiplicar1, [Unidad_Multiplicar2] = @Unidad_Multiplicar2, [Unidad_M"& _ 
                "ultiplicar3] = @Unidad_Multiplicar3, [Unidad_Multiplicar4] = @Unidad_Multiplicar"& _ 
                "4, [Unidad_Multiplicar5] = @Unidad_Multiplicar5, [Unidad_Multiplicar6] = @Unidad"& _ 
                "_Multiplicar6, [Unidad_Multiplicar7] = @Unidad_Multiplicar7, [Unidad_Multiplicar"& _ 
                "8] = @Unidad_Multiplicar8, [Unidad_Multiplicar9] = @Unidad_Multiplicar9, [Unidad"& _ 
                "_Multiplicar10] = @Unidad_Multiplicar10, [Unidad_Multiplicar11] = @Unidad_Multip"& _ 
                "licar11, [Unidad_Multiplicar12] = @Unidad_Multiplicar12, [Unidad_Multiplicar13] ="& _ 
                " @Unidad_Multiplicar13, [Unidad_Multiplicar14] = @Unidad_Multiplicar14, [Unidad_"& _ 
                "Multiplicar15] = @Unidad_Multiplicar15, [Unidad_Multiplicar16] = @Unidad_Multipl"& _ 
                "icar16, [Unidad_Multiplicar17] = @Unidad_Multiplicar17, [Unidad_Multiplicar18] ="& _ 
                " @Unidad_Multiplicar18 WHERE (([Codigo] = @Original_Codigo) AND ([Moneda1] = @Or"& _ 
                "iginal_Moneda1) AND ([Moneda2] = @Original_Moneda2) AND ([Moneda3] = @Original_M"& _ 
                "oneda3) AND ([Moneda4] = @Original_Moneda4) AND ([Moneda5] = @Original_Moneda5) "& _ 
                "AND ([Moneda6] = @Original_Moneda6) AND ([Moneda7] = @Original_Moneda7) AND ([Mo"& _ 
                "neda8] = @Original_Moneda8) AND ([Moneda9] = @Original_Moneda9) AND ([Moneda10] "& _ 
                "= @Original_Moneda10) AND ([Moneda11] = @Original_Moneda11) AND ([Moneda12] = @O"& _ 
                "riginal_Moneda12) AND ([Moneda13] = @Original_Moneda13) AND ([Moneda14] = @Origi"& _ 
                "nal_Moneda14) AND ([Moneda15] = @Original_Moneda15) AND ([Moneda16] = @Original_"& _ 
                "Moneda16) AND ([Moneda17] = @Original_Moneda17) AND ([Moneda18] = @Original_Mone"& _ 
                "da18) AND ([Unidad_Multiplicar1] = @Original_Unidad_Multiplicar1) AND ([Unidad_M"& _ 
                "ultiplicar2] = @Original_Unidad_Multiplicar2) AND ([Unidad_Multiplicar3] = @Orig"& _ 
                "inal_Unidad_Multiplicar3) AND ([Unidad_Multiplicar4] = @Original_Unidad_Multipli"& _ 
                "car4) AND ([Unidad_Multiplicar5] = @Original_Unidad_Multiplicar5) AND ([Unidad_M"& _ 
                "ultiplicar6] = @Original_Unidad_Multiplicar6) AND ([Unidad_Multiplicar7] = @Orig"& _ 
                "inal_Unidad_Multiplicar7) AND ([Unidad_Multiplicar8] = @Original_Unidad_Multipli"& _ 
                "car8) AND ([Unidad_Multiplicar9] = @Original_Unidad_Multiplicar9) AND ([Unidad_M"& _ 
                "ultiplicar10] = @Original_Unidad_Multiplicar10) AND ([Unidad_Multiplicar11] = @O"& _ 
                "riginal_Unidad_Multiplicar11) AND ([Unidad_Multiplicar12] = @Original_Unidad_Mul"& _ 
                "tiplicar12) AND ([Unidad_Multiplicar13] = @Original_Unidad_Multiplicar13) AND (["& _ 
                "Unidad_Multiplicar14] = @Original_Unidad_Multiplicar14) AND ([Unidad_Multiplicar"& _ 
                "15] = @Original_Unidad_Multiplicar15) AND ([Unidad_Multiplicar16] = @Original_Un"& _ 
                "idad_Multiplicar16) AND ([Unidad_Multiplicar17] = @Original_Unidad_Multiplicar17"& _ 
                ") AND ([Unidad_Multiplicar18] = @Original_Unidad_Multiplicar18));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Mo"& _ 
                "neda1, Moneda2, Moneda3, Moneda4, Moneda5, Moneda6, Moneda7, Moneda8, Moneda9, M"& _ 
                "oneda10, Moneda11, Moneda12, Moneda13, Moneda14, Moneda15, Moneda16, Moneda17, M"& _ 
                "oneda18, Unidad_Multiplicar1, Unidad_Multiplicar2, Unidad_Multiplicar3, Unidad_Mu"& _ 
                "ltiplicar4, Unidad_Multiplicar5, Unidad_Multiplicar6, Unidad_Multiplicar7, Unidad"& _ 
                "_Multiplicar8, Unidad_Multiplicar9, Unidad_Multiplicar10, Unidad_Multiplicar11, U"& _ 
                "nidad_Multiplicar12, Unidad_Multiplicar13, Unidad_Multiplicar14, Unidad_Multiplic"& _ 
                "ar15, Unidad_Multiplicar16, Unidad_Multiplicar17, Unidad_Multiplicar18 FROM Mone"& _ 
                "das WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda11", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda12", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda13", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda14", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda15", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda16", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda17", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Moneda18", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar10", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar11", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar12", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar13", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar14", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar15", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar16", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar17", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidad_Multiplicar18", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda11", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda12", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda13", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda14", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda15", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda16", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda17", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Moneda18", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Moneda18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar10", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar11", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar12", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar13", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar14", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar15", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar16", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar17", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidad_Multiplicar18", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 2, "Unidad_Multiplicar18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Moneda1, Moneda2, Moneda3, Moneda4, Moneda5, Moneda6, Moneda7, Mo"& _ 
                "neda8, Moneda9, Moneda10, Moneda11, Moneda12, Moneda13, Moneda14, Moneda15, Mone"& _ 
                "da16, Moneda17, Moneda18, Unidad_Multiplicar1, Unidad_Multiplicar2, Unidad_Multi"& _ 
                "plicar3, Unidad_Multiplicar4, Unidad_Multiplicar5, Unidad_Multiplicar6, Unidad_M"& _ 
                "ultiplicar7, Unidad_Multiplicar8, Unidad_Multiplicar9, Unidad_Multiplicar10, Uni"& _ 
                "dad_Multiplicar11, Unidad_Multiplicar12, Unidad_Multiplicar13, Unidad_Multiplica"& _ 
                "r14, Unidad_Multiplicar15, Unidad_Multiplicar16, Unidad_Multiplicar17, Unidad_Mu"& _ 
                "ltiplicar18 FROM dbo.Monedas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsMoneda.MonedasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsMoneda.MonedasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsMoneda.MonedasDataTable = New DsMoneda.MonedasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsMoneda.MonedasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsMoneda) As Integer
            Return Me.Adapter.Update(dataSet, "Monedas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Moneda1 As String, ByVal Original_Moneda2 As String, ByVal Original_Moneda3 As String, ByVal Original_Moneda4 As String, ByVal Original_Moneda5 As String, ByVal Original_Moneda6 As String, ByVal Original_Moneda7 As String, ByVal Original_Moneda8 As String, ByVal Original_Moneda9 As String, ByVal Original_Moneda10 As String, ByVal Original_Moneda11 As String, ByVal Original_Moneda12 As String, ByVal Original_Moneda13 As String, ByVal Original_Moneda14 As String, ByVal Original_Moneda15 As String, ByVal Original_Moneda16 As String, ByVal Original_Moneda17 As String, ByVal Original_Moneda18 As String, ByVal Original_Unidad_Multiplicar1 As Decimal, ByVal Original_Unidad_Multiplicar2 As Decimal, ByVal Original_Unidad_Multiplicar3 As Decimal, ByVal Original_Unidad_Multiplicar4 As Decimal, ByVal Original_Unidad_Multiplicar5 As Decimal, ByVal Original_Unidad_Multiplicar6 As Decimal, ByVal Original_Unidad_Multiplicar7 As Decimal, ByVal Original_Unidad_Multiplicar8 As Decimal, ByVal Original_Unidad_Multiplicar9 As Decimal, ByVal Original_Unidad_Multiplicar10 As Decimal, ByVal Original_Unidad_Multiplicar11 As Decimal, ByVal Original_Unidad_Multiplicar12 As Decimal, ByVal Original_Unidad_Multiplicar13 As Decimal, ByVal Original_Unidad_Multiplicar14 As Decimal, ByVal Original_Unidad_Multiplicar15 As Decimal, ByVal Original_Unidad_Multiplicar16 As Decimal, ByVal Original_Unidad_Multiplicar17 As Decimal, ByVal Original_Unidad_Multiplicar18 As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Moneda1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda1")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Moneda1,String)
            End If
            If (Original_Moneda2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda2")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Moneda2,String)
            End If
            If (Original_Moneda3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda3")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Moneda3,String)
            End If
            If (Original_Moneda4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda4")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Moneda4,String)
            End If
            If (Original_Moneda5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda5")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Moneda5,String)
            End If
            If (Original_Moneda6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda6")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Moneda6,String)
            End If
            If (Original_Moneda7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda7")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Moneda7,String)
            End If
            If (Original_Moneda8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda8")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Moneda8,String)
            End If
            If (Original_Moneda9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda9")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Moneda9,String)
            End If
            If (Original_Moneda10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda10")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Moneda10,String)
            End If
            If (Original_Moneda11 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda11")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Moneda11,String)
            End If
            If (Original_Moneda12 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda12")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Moneda12,String)
            End If
            If (Original_Moneda13 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda13")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Moneda13,String)
            End If
            If (Original_Moneda14 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda14")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Moneda14,String)
            End If
            If (Original_Moneda15 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda15")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Moneda15,String)
            End If
            If (Original_Moneda16 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda16")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Moneda16,String)
            End If
            If (Original_Moneda17 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda17")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Moneda17,String)
            End If
            If (Original_Moneda18 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda18")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Moneda18,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Unidad_Multiplicar1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Unidad_Multiplicar2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Unidad_Multiplicar3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Unidad_Multiplicar4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Unidad_Multiplicar5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Unidad_Multiplicar6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Unidad_Multiplicar7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Unidad_Multiplicar8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Unidad_Multiplicar9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Unidad_Multiplicar10,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Unidad_Multiplicar11,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Unidad_Multiplicar12,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Unidad_Multiplicar13,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Unidad_Multiplicar14,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Unidad_Multiplicar15,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Unidad_Multiplicar16,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Unidad_Multiplicar17,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Unidad_Multiplicar18,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Moneda1 As String, ByVal Moneda2 As String, ByVal Moneda3 As String, ByVal Moneda4 As String, ByVal Moneda5 As String, ByVal Moneda6 As String, ByVal Moneda7 As String, ByVal Moneda8 As String, ByVal Moneda9 As String, ByVal Moneda10 As String, ByVal Moneda11 As String, ByVal Moneda12 As String, ByVal Moneda13 As String, ByVal Moneda14 As String, ByVal Moneda15 As String, ByVal Moneda16 As String, ByVal Moneda17 As String, ByVal Moneda18 As String, ByVal Unidad_Multiplicar1 As Decimal, ByVal Unidad_Multiplicar2 As Decimal, ByVal Unidad_Multiplicar3 As Decimal, ByVal Unidad_Multiplicar4 As Decimal, ByVal Unidad_Multiplicar5 As Decimal, ByVal Unidad_Multiplicar6 As Decimal, ByVal Unidad_Multiplicar7 As Decimal, ByVal Unidad_Multiplicar8 As Decimal, ByVal Unidad_Multiplicar9 As Decimal, ByVal Unidad_Multiplicar10 As Decimal, ByVal Unidad_Multiplicar11 As Decimal, ByVal Unidad_Multiplicar12 As Decimal, ByVal Unidad_Multiplicar13 As Decimal, ByVal Unidad_Multiplicar14 As Decimal, ByVal Unidad_Multiplicar15 As Decimal, ByVal Unidad_Multiplicar16 As Decimal, ByVal Unidad_Multiplicar17 As Decimal, ByVal Unidad_Multiplicar18 As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Moneda1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda1")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Moneda1,String)
            End If
            If (Moneda2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda2")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Moneda2,String)
            End If
            If (Moneda3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda3")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Moneda3,String)
            End If
            If (Moneda4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda4")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Moneda4,String)
            End If
            If (Moneda5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda5")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Moneda5,String)
            End If
            If (Moneda6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda6")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Moneda6,String)
            End If
            If (Moneda7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda7")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Moneda7,String)
            End If
            If (Moneda8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda8")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Moneda8,String)
            End If
            If (Moneda9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda9")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Moneda9,String)
            End If
            If (Moneda10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda10")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Moneda10,String)
            End If
            If (Moneda11 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda11")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Moneda11,String)
            End If
            If (Moneda12 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda12")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Moneda12,String)
            End If
            If (Moneda13 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda13")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Moneda13,String)
            End If
            If (Moneda14 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda14")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Moneda14,String)
            End If
            If (Moneda15 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda15")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Moneda15,String)
            End If
            If (Moneda16 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda16")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Moneda16,String)
            End If
            If (Moneda17 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda17")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Moneda17,String)
            End If
            If (Moneda18 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda18")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Moneda18,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Unidad_Multiplicar1,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Unidad_Multiplicar2,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Unidad_Multiplicar3,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Unidad_Multiplicar4,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Unidad_Multiplicar5,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Unidad_Multiplicar6,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Unidad_Multiplicar7,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Unidad_Multiplicar8,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Unidad_Multiplicar9,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Unidad_Multiplicar10,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Unidad_Multiplicar11,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Unidad_Multiplicar12,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Unidad_Multiplicar13,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Unidad_Multiplicar14,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Unidad_Multiplicar15,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Unidad_Multiplicar16,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Unidad_Multiplicar17,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Unidad_Multiplicar18,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Moneda1 As String, ByVal Moneda2 As String, ByVal Moneda3 As String, ByVal Moneda4 As String, ByVal Moneda5 As String, ByVal Moneda6 As String, ByVal Moneda7 As String, ByVal Moneda8 As String, ByVal Moneda9 As String, ByVal Moneda10 As String, ByVal Moneda11 As String, ByVal Moneda12 As String, ByVal Moneda13 As String, ByVal Moneda14 As String, ByVal Moneda15 As String, ByVal Moneda16 As String, ByVal Moneda17 As String, ByVal Moneda18 As String, ByVal Unidad_Multiplicar1 As Decimal, ByVal Unidad_Multiplicar2 As Decimal, ByVal Unidad_Multiplicar3 As Decimal, ByVal Unidad_Multiplicar4 As Decimal, ByVal Unidad_Multiplicar5 As Decimal, ByVal Unidad_Multiplicar6 As Decimal, ByVal Unidad_Multiplicar7 As Decimal, ByVal Unidad_Multiplicar8 As Decimal, ByVal Unidad_Multiplicar9 As Decimal, ByVal Unidad_Multiplicar10 As Decimal, ByVal Unidad_Multiplicar11 As Decimal, ByVal Unidad_Multiplicar12 As Decimal, ByVal Unidad_Multiplicar13 As Decimal, ByVal Unidad_Multiplicar14 As Decimal, ByVal Unidad_Multiplicar15 As Decimal, ByVal Unidad_Multiplicar16 As Decimal, ByVal Unidad_Multiplicar17 As Decimal, ByVal Unidad_Multiplicar18 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Moneda1 As String, ByVal Original_Moneda2 As String, ByVal Original_Moneda3 As String, ByVal Original_Moneda4 As String, ByVal Original_Moneda5 As String, ByVal Original_Moneda6 As String, ByVal Original_Moneda7 As String, ByVal Original_Moneda8 As String, ByVal Original_Moneda9 As String, ByVal Original_Moneda10 As String, ByVal Original_Moneda11 As String, ByVal Original_Moneda12 As String, ByVal Original_Moneda13 As String, ByVal Original_Moneda14 As String, ByVal Original_Moneda15 As String, ByVal Original_Moneda16 As String, ByVal Original_Moneda17 As String, ByVal Original_Moneda18 As String, ByVal Original_Unidad_Multiplicar1 As Decimal, ByVal Original_Unidad_Multiplicar2 As Decimal, ByVal Original_Unidad_Multiplicar3 As Decimal, ByVal Original_Unidad_Multiplicar4 As Decimal, ByVal Original_Unidad_Multiplicar5 As Decimal, ByVal Original_Unidad_Multiplicar6 As Decimal, ByVal Original_Unidad_Multiplicar7 As Decimal, ByVal Original_Unidad_Multiplicar8 As Decimal, ByVal Original_Unidad_Multiplicar9 As Decimal, ByVal Original_Unidad_Multiplicar10 As Decimal, ByVal Original_Unidad_Multiplicar11 As Decimal, ByVal Original_Unidad_Multiplicar12 As Decimal, ByVal Original_Unidad_Multiplicar13 As Decimal, ByVal Original_Unidad_Multiplicar14 As Decimal, ByVal Original_Unidad_Multiplicar15 As Decimal, ByVal Original_Unidad_Multiplicar16 As Decimal, ByVal Original_Unidad_Multiplicar17 As Decimal, ByVal Original_Unidad_Multiplicar18 As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Moneda1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda1")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Moneda1,String)
            End If
            If (Moneda2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda2")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Moneda2,String)
            End If
            If (Moneda3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda3")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Moneda3,String)
            End If
            If (Moneda4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda4")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Moneda4,String)
            End If
            If (Moneda5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda5")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Moneda5,String)
            End If
            If (Moneda6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda6")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Moneda6,String)
            End If
            If (Moneda7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda7")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Moneda7,String)
            End If
            If (Moneda8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda8")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Moneda8,String)
            End If
            If (Moneda9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda9")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Moneda9,String)
            End If
            If (Moneda10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda10")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Moneda10,String)
            End If
            If (Moneda11 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda11")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Moneda11,String)
            End If
            If (Moneda12 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda12")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Moneda12,String)
            End If
            If (Moneda13 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda13")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Moneda13,String)
            End If
            If (Moneda14 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda14")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Moneda14,String)
            End If
            If (Moneda15 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda15")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Moneda15,String)
            End If
            If (Moneda16 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda16")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Moneda16,String)
            End If
            If (Moneda17 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda17")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Moneda17,String)
            End If
            If (Moneda18 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Moneda18")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Moneda18,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Unidad_Multiplicar1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Unidad_Multiplicar2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Unidad_Multiplicar3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Unidad_Multiplicar4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Unidad_Multiplicar5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Unidad_Multiplicar6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Unidad_Multiplicar7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Unidad_Multiplicar8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Unidad_Multiplicar9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Unidad_Multiplicar10,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Unidad_Multiplicar11,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Unidad_Multiplicar12,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Unidad_Multiplicar13,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Unidad_Multiplicar14,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Unidad_Multiplicar15,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Unidad_Multiplicar16,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Unidad_Multiplicar17,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Unidad_Multiplicar18,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Codigo,Decimal)
            If (Original_Moneda1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda1")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Moneda1,String)
            End If
            If (Original_Moneda2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda2")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Moneda2,String)
            End If
            If (Original_Moneda3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda3")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Moneda3,String)
            End If
            If (Original_Moneda4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda4")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Moneda4,String)
            End If
            If (Original_Moneda5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda5")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Moneda5,String)
            End If
            If (Original_Moneda6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda6")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Moneda6,String)
            End If
            If (Original_Moneda7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda7")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Moneda7,String)
            End If
            If (Original_Moneda8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda8")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Moneda8,String)
            End If
            If (Original_Moneda9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda9")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Moneda9,String)
            End If
            If (Original_Moneda10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda10")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Moneda10,String)
            End If
            If (Original_Moneda11 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda11")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Moneda11,String)
            End If
            If (Original_Moneda12 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda12")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Moneda12,String)
            End If
            If (Original_Moneda13 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda13")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Moneda13,String)
            End If
            If (Original_Moneda14 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda14")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Moneda14,String)
            End If
            If (Original_Moneda15 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda15")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Moneda15,String)
            End If
            If (Original_Moneda16 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda16")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Moneda16,String)
            End If
            If (Original_Moneda17 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda17")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Moneda17,String)
            End If
            If (Original_Moneda18 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Moneda18")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Moneda18,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Unidad_Multiplicar1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Unidad_Multiplicar2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Unidad_Multiplicar3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Unidad_Multiplicar4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Unidad_Multiplicar5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Unidad_Multiplicar6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Unidad_Multiplicar7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Unidad_Multiplicar8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Unidad_Multiplicar9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Unidad_Multiplicar10,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Unidad_Multiplicar11,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Unidad_Multiplicar12,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Unidad_Multiplicar13,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Unidad_Multiplicar14,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Unidad_Multiplicar15,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Unidad_Multiplicar16,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Unidad_Multiplicar17,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Unidad_Multiplicar18,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Moneda1 As String, ByVal Moneda2 As String, ByVal Moneda3 As String, ByVal Moneda4 As String, ByVal Moneda5 As String, ByVal Moneda6 As String, ByVal Moneda7 As String, ByVal Moneda8 As String, ByVal Moneda9 As String, ByVal Moneda10 As String, ByVal Moneda11 As String, ByVal Moneda12 As String, ByVal Moneda13 As String, ByVal Moneda14 As String, ByVal Moneda15 As String, ByVal Moneda16 As String, ByVal Moneda17 As String, ByVal Moneda18 As String, ByVal Unidad_Multiplicar1 As Decimal, ByVal Unidad_Multiplicar2 As Decimal, ByVal Unidad_Multiplicar3 As Decimal, ByVal Unidad_Multiplicar4 As Decimal, ByVal Unidad_Multiplicar5 As Decimal, ByVal Unidad_Multiplicar6 As Decimal, ByVal Unidad_Multiplicar7 As Decimal, ByVal Unidad_Multiplicar8 As Decimal, ByVal Unidad_Multiplicar9 As Decimal, ByVal Unidad_Multiplicar10 As Decimal, ByVal Unidad_Multiplicar11 As Decimal, ByVal Unidad_Multiplicar12 As Decimal, ByVal Unidad_Multiplicar13 As Decimal, ByVal Unidad_Multiplicar14 As Decimal, ByVal Unidad_Multiplicar15 As Decimal, ByVal Unidad_Multiplicar16 As Decimal, ByVal Unidad_Multiplicar17 As Decimal, ByVal Unidad_Multiplicar18 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Moneda1 As String, ByVal Original_Moneda2 As String, ByVal Original_Moneda3 As String, ByVal Original_Moneda4 As String, ByVal Original_Moneda5 As String, ByVal Original_Moneda6 As String, ByVal Original_Moneda7 As String, ByVal Original_Moneda8 As String, ByVal Original_Moneda9 As String, ByVal Original_Moneda10 As String, ByVal Original_Moneda11 As String, ByVal Original_Moneda12 As String, ByVal Original_Moneda13 As String, ByVal Original_Moneda14 As String, ByVal Original_Moneda15 As String, ByVal Original_Moneda16 As String, ByVal Original_Moneda17 As String, ByVal Original_Moneda18 As String, ByVal Original_Unidad_Multiplicar1 As Decimal, ByVal Original_Unidad_Multiplicar2 As Decimal, ByVal Original_Unidad_Multiplicar3 As Decimal, ByVal Original_Unidad_Multiplicar4 As Decimal, ByVal Original_Unidad_Multiplicar5 As Decimal, ByVal Original_Unidad_Multiplicar6 As Decimal, ByVal Original_Unidad_Multiplicar7 As Decimal, ByVal Original_Unidad_Multiplicar8 As Decimal, ByVal Original_Unidad_Multiplicar9 As Decimal, ByVal Original_Unidad_Multiplicar10 As Decimal, ByVal Original_Unidad_Multiplicar11 As Decimal, ByVal Original_Unidad_Multiplicar12 As Decimal, ByVal Original_Unidad_Multiplicar13 As Decimal, ByVal Original_Unidad_Multiplicar14 As Decimal, ByVal Original_Unidad_Multiplicar15 As Decimal, ByVal Original_Unidad_Multiplicar16 As Decimal, ByVal Original_Unidad_Multiplicar17 As Decimal, ByVal Original_Unidad_Multiplicar18 As Decimal) As Integer
            Return Me.Update(Original_Codigo, Moneda1, Moneda2, Moneda3, Moneda4, Moneda5, Moneda6, Moneda7, Moneda8, Moneda9, Moneda10, Moneda11, Moneda12, Moneda13, Moneda14, Moneda15, Moneda16, Moneda17, Moneda18, Unidad_Multiplicar1, Unidad_Multiplicar2, Unidad_Multiplicar3, Unidad_Multiplicar4, Unidad_Multiplicar5, Unidad_Multiplicar6, Unidad_Multiplicar7, Unidad_Multiplicar8, Unidad_Multiplicar9, Unidad_Multiplicar10, Unidad_Multiplicar11, Unidad_Multiplicar12, Unidad_Multiplicar13, Unidad_Multiplicar14, Unidad_Multiplicar15, Unidad_Multiplicar16, Unidad_Multiplicar17, Unidad_Multiplicar18, Original_Codigo, Original_Moneda1, Original_Moneda2, Original_Moneda3, Original_Moneda4, Original_Moneda5, Original_Moneda6, Original_Moneda7, Original_Moneda8, Original_Moneda9, Original_Moneda10, Original_Moneda11, Original_Moneda12, Original_Moneda13, Original_Moneda14, Original_Moneda15, Original_Moneda16, Original_Moneda17, Original_Moneda18, Original_Unidad_Multiplicar1, Original_Unidad_Multiplicar2, Original_Unidad_Multiplicar3, Original_Unidad_Multiplicar4, Original_Unidad_Multiplicar5, Original_Unidad_Multiplicar6, Original_Unidad_Multiplicar7, Original_Unidad_Multiplicar8, Original_Unidad_Multiplicar9, Original_Unidad_Multiplicar10, Original_Unidad_Multiplicar11, Original_Unidad_Multiplicar12, Original_Unidad_Multiplicar13, Original_Unidad_Multiplicar14, Original_Unidad_Multiplicar15, Original_Unidad_Multiplicar16, Original_Unidad_Multiplicar17, Original_Unidad_Multiplicar18)
        End Function
    End Class
    
End Namespace
