Namespace DsJalterixTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_JalterixTableAdapter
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
            tableMapping.DataSetTable = "Config_Jalterix"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("ActivarJalterix", "ActivarJalterix")
            tableMapping.ColumnMappings.Add("IdEstablecimiento", "IdEstablecimiento")
            tableMapping.ColumnMappings.Add("PluRegalo1", "PluRegalo1")
            tableMapping.ColumnMappings.Add("PluRegalo2", "PluRegalo2")
            tableMapping.ColumnMappings.Add("PluRegalo3", "PluRegalo3")
            tableMapping.ColumnMappings.Add("PluRegalo4", "PluRegalo4")
            tableMapping.ColumnMappings.Add("PluRegalo5", "PluRegalo5")
            tableMapping.ColumnMappings.Add("PluRegalo6", "PluRegalo6")
            tableMapping.ColumnMappings.Add("PluRegalo7", "PluRegalo7")
            tableMapping.ColumnMappings.Add("PluRegalo8", "PluRegalo8")
            tableMapping.ColumnMappings.Add("PluRegalo9", "PluRegalo9")
            tableMapping.ColumnMappings.Add("PluRegalo10", "PluRegalo10")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Config_Jalterix] WHERE (([Codigo] = @Original_Codigo) AND (["& _ 
                "ActivarJalterix] = @Original_ActivarJalterix) AND ([IdEstablecimiento] = @Origi"& _ 
                "nal_IdEstablecimiento) AND ([PluRegalo1] = @Original_PluRegalo1) AND ([PluRegalo"& _ 
                "2] = @Original_PluRegalo2) AND ([PluRegalo3] = @Original_PluRegalo3) AND ([PluRe"& _ 
                "galo4] = @Original_PluRegalo4) AND ([PluRegalo5] = @Original_PluRegalo5) AND ([P"& _ 
                "luRegalo6] = @Original_PluRegalo6) AND ([PluRegalo7] = @Original_PluRegalo7) AND"& _ 
                " ([PluRegalo8] = @Original_PluRegalo8) AND ([PluRegalo9] = @Original_PluRegalo9)"& _ 
                " AND ([PluRegalo10] = @Original_PluRegalo10))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarJalterix", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarJalterix", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdEstablecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdEstablecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo10", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Config_Jalterix] ([Codigo], [ActivarJalterix], [IdEstablecimie"& _ 
                "nto], [PluRegalo1], [PluRegalo2], [PluRegalo3], [PluRegalo4], [PluRegalo5], [Plu"& _ 
                "Regalo6], [PluRegalo7], [PluRegalo8], [PluRegalo9], [PluRegalo10]) VALUES (@Codi"& _ 
                "go, @ActivarJalterix, @IdEstablecimiento, @PluRegalo1, @PluRegalo2, @PluRegalo3,"& _ 
                " @PluRegalo4, @PluRegalo5, @PluRegalo6, @PluRegalo7, @PluRegalo8, @PluRegalo9, @"& _ 
                "PluRegalo10);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, ActivarJalterix, IdEstablecimiento,"& _ 
                " PluRegalo1, PluRegalo2, PluRegalo3, PluRegalo4, PluRegalo5, PluRegalo6, PluRegal"& _ 
                "o7, PluRegalo8, PluRegalo9, PluRegalo10 FROM Config_Jalterix WHERE (Codigo = @Co"& _ 
                "digo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarJalterix", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarJalterix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdEstablecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdEstablecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo10", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Config_Jalterix] SET [Codigo] = @Codigo, [ActivarJalterix] = @Activ"& _ 
                "arJalterix, [IdEstablecimiento] = @IdEstablecimiento, [PluRegalo1] = @PluRegalo1"& _ 
                ", [PluRegalo2] = @PluRegalo2, [PluRegalo3] = @PluRegalo3, [PluRegalo4] = @PluReg"& _ 
                "alo4, [PluRegalo5] = @PluRegalo5, [PluRegalo6] = @PluRegalo6, [PluRegalo7] = @Pl"& _ 
                "uRegalo7, [PluRegalo8] = @PluRegalo8, [PluRegalo9] = @PluRegalo9, [PluRegalo10] "& _ 
                "= @PluRegalo10 WHERE (([Codigo] = @Original_Codigo) AND ([ActivarJalterix] = @Or"& _ 
                "iginal_ActivarJalterix) AND ([IdEstablecimiento] = @Original_IdEstablecimiento) "& _ 
                "AND ([PluRegalo1] = @Original_PluRegalo1) AND ([PluRegalo2] = @Original_PluRegal"& _ 
                "o2) AND ([PluRegalo3] = @Original_PluRegalo3) AND ([PluRegalo4] = @Original_Plu"& _ 
                "Regalo4) AND ([PluRegalo5] = @Original_PluRegalo5) AND ([PluRegalo6] = @Original"& _ 
                "_PluRegalo6) AND ([PluRegalo7] = @Original_PluRegalo7) AND ([PluRegalo8] = @Orig"& _ 
                "inal_PluRegalo8) AND ([PluRegalo9] = @Original_PluRegalo9) AND ([PluRegalo10] = "& _ 
                "@Original_PluRegalo10));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, ActivarJalterix, IdEstab"& _ 
                "lecimiento, PluRegalo1, PluRegalo2, PluRegalo3, PluRegalo4, PluRegalo5, PluRegalo"& _ 
                "6, PluRegalo7, PluRegalo8, PluRegalo9, PluRegalo10 FROM Config_Jalterix WHERE (C"& _ 
                "odigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarJalterix", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarJalterix", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdEstablecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdEstablecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PluRegalo10", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarJalterix", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarJalterix", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdEstablecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdEstablecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PluRegalo10", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PluRegalo10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, ActivarJalterix, IdEstablecimiento, PluRegalo1, PluRegalo2, PluReg"& _ 
                "alo3, PluRegalo4, PluRegalo5, PluRegalo6, PluRegalo7, PluRegalo8, PluRegalo9, Pl"& _ 
                "uRegalo10 FROM dbo.Config_Jalterix"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Overloads Public Overridable Function Fill(ByVal dataTable As DsJalterix.Config_JalterixDataTable) As Integer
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
        Overloads Public Overridable Function GetData() As DsJalterix.Config_JalterixDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsJalterix.Config_JalterixDataTable = New DsJalterix.Config_JalterixDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Overloads Public Overridable Function Update(ByVal dataTable As DsJalterix.Config_JalterixDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Overloads Public Overridable Function Update(ByVal dataSet As DsJalterix) As Integer
            Return Me.Adapter.Update(dataSet, "Config_Jalterix")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Overloads Public Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Overloads Public Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_ActivarJalterix As Boolean, ByVal Original_IdEstablecimiento As String, ByVal Original_PluRegalo1 As Decimal, ByVal Original_PluRegalo2 As Decimal, ByVal Original_PluRegalo3 As Decimal, ByVal Original_PluRegalo4 As Decimal, ByVal Original_PluRegalo5 As Decimal, ByVal Original_PluRegalo6 As Decimal, ByVal Original_PluRegalo7 As Decimal, ByVal Original_PluRegalo8 As Decimal, ByVal Original_PluRegalo9 As Decimal, ByVal Original_PluRegalo10 As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ActivarJalterix,Boolean)
            If (Original_IdEstablecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdEstablecimiento")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IdEstablecimiento,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_PluRegalo1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_PluRegalo2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_PluRegalo3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PluRegalo4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PluRegalo5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PluRegalo6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_PluRegalo7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_PluRegalo8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PluRegalo9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_PluRegalo10,Decimal)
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
        Public Overridable Function Insert(ByVal Codigo As Decimal, ByVal ActivarJalterix As Boolean, ByVal IdEstablecimiento As String, ByVal PluRegalo1 As Decimal, ByVal PluRegalo2 As Decimal, ByVal PluRegalo3 As Decimal, ByVal PluRegalo4 As Decimal, ByVal PluRegalo5 As Decimal, ByVal PluRegalo6 As Decimal, ByVal PluRegalo7 As Decimal, ByVal PluRegalo8 As Decimal, ByVal PluRegalo9 As Decimal, ByVal PluRegalo10 As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ActivarJalterix,Boolean)
            If (IdEstablecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdEstablecimiento")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(IdEstablecimiento,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(PluRegalo1,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(PluRegalo2,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(PluRegalo3,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(PluRegalo4,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PluRegalo5,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(PluRegalo6,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(PluRegalo7,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(PluRegalo8,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(PluRegalo9,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(PluRegalo10,Decimal)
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
        Overloads Public Overridable Function Update(ByVal Codigo As Decimal, ByVal ActivarJalterix As Boolean, ByVal IdEstablecimiento As String, ByVal PluRegalo1 As Decimal, ByVal PluRegalo2 As Decimal, ByVal PluRegalo3 As Decimal, ByVal PluRegalo4 As Decimal, ByVal PluRegalo5 As Decimal, ByVal PluRegalo6 As Decimal, ByVal PluRegalo7 As Decimal, ByVal PluRegalo8 As Decimal, ByVal PluRegalo9 As Decimal, ByVal PluRegalo10 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_ActivarJalterix As Boolean, ByVal Original_IdEstablecimiento As String, ByVal Original_PluRegalo1 As Decimal, ByVal Original_PluRegalo2 As Decimal, ByVal Original_PluRegalo3 As Decimal, ByVal Original_PluRegalo4 As Decimal, ByVal Original_PluRegalo5 As Decimal, ByVal Original_PluRegalo6 As Decimal, ByVal Original_PluRegalo7 As Decimal, ByVal Original_PluRegalo8 As Decimal, ByVal Original_PluRegalo9 As Decimal, ByVal Original_PluRegalo10 As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ActivarJalterix,Boolean)
            If (IdEstablecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdEstablecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(IdEstablecimiento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PluRegalo1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(PluRegalo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(PluRegalo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PluRegalo4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PluRegalo5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PluRegalo6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PluRegalo7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(PluRegalo8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PluRegalo9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PluRegalo10,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_ActivarJalterix,Boolean)
            If (Original_IdEstablecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdEstablecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_IdEstablecimiento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_PluRegalo1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_PluRegalo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_PluRegalo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_PluRegalo4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_PluRegalo5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_PluRegalo6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_PluRegalo7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_PluRegalo8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_PluRegalo9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_PluRegalo10,Decimal)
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
        Overloads Public Overridable Function Update(ByVal ActivarJalterix As Boolean, ByVal IdEstablecimiento As String, ByVal PluRegalo1 As Decimal, ByVal PluRegalo2 As Decimal, ByVal PluRegalo3 As Decimal, ByVal PluRegalo4 As Decimal, ByVal PluRegalo5 As Decimal, ByVal PluRegalo6 As Decimal, ByVal PluRegalo7 As Decimal, ByVal PluRegalo8 As Decimal, ByVal PluRegalo9 As Decimal, ByVal PluRegalo10 As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_ActivarJalterix As Boolean, ByVal Original_IdEstablecimiento As String, ByVal Original_PluRegalo1 As Decimal, ByVal Original_PluRegalo2 As Decimal, ByVal Original_PluRegalo3 As Decimal, ByVal Original_PluRegalo4 As Decimal, ByVal Original_PluRegalo5 As Decimal, ByVal Original_PluRegalo6 As Decimal, ByVal Original_PluRegalo7 As Decimal, ByVal Original_PluRegalo8 As Decimal, ByVal Original_PluRegalo9 As Decimal, ByVal Original_PluRegalo10 As Decimal) As Integer
            Return Me.Update(Original_Codigo, ActivarJalterix, IdEstablecimiento, PluRegalo1, PluRegalo2, PluRegalo3, PluRegalo4, PluRegalo5, PluRegalo6, PluRegalo7, PluRegalo8, PluRegalo9, PluRegalo10, Original_Codigo, Original_ActivarJalterix, Original_IdEstablecimiento, Original_PluRegalo1, Original_PluRegalo2, Original_PluRegalo3, Original_PluRegalo4, Original_PluRegalo5, Original_PluRegalo6, Original_PluRegalo7, Original_PluRegalo8, Original_PluRegalo9, Original_PluRegalo10)
        End Function
    End Class
    
End Namespace
