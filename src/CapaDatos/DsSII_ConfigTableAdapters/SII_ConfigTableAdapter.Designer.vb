Namespace DsSII_ConfigTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SII_ConfigTableAdapter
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
            tableMapping.DataSetTable = "SII_Config"
            tableMapping.ColumnMappings.Add("Perfil", "Perfil")
            tableMapping.ColumnMappings.Add("ModoPruebas", "ModoPruebas")
            tableMapping.ColumnMappings.Add("PresentadorNIF", "PresentadorNIF")
            tableMapping.ColumnMappings.Add("PresentadorNombre", "PresentadorNombre")
            tableMapping.ColumnMappings.Add("RegimenPorDefecto", "RegimenPorDefecto")
            tableMapping.ColumnMappings.Add("FechaSII_Inicial", "FechaSII_Inicial")
            tableMapping.ColumnMappings.Add("FechaSII_Final", "FechaSII_Final")
            tableMapping.ColumnMappings.Add("LimiteAgrupacion", "LimiteAgrupacion")
            tableMapping.ColumnMappings.Add("VersionSII", "VersionSII")
            tableMapping.ColumnMappings.Add("RutaFacturasEmitidas", "RutaFacturasEmitidas")
            tableMapping.ColumnMappings.Add("RutaFacturasEmitidasPrueba", "RutaFacturasEmitidasPrueba")
            tableMapping.ColumnMappings.Add("RutaCobrosEfectivo", "RutaCobrosEfectivo")
            tableMapping.ColumnMappings.Add("RutaCobrosEfectivoPrueba", "RutaCobrosEfectivoPrueba")
            tableMapping.ColumnMappings.Add("TipoCertificado", "TipoCertificado")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[SII_Config] WHERE (([Perfil] = @Original_Perfil) AND ([ModoPru"& _ 
                "ebas] = @Original_ModoPruebas) AND ([PresentadorNIF] = @Original_PresentadorNIF"& _ 
                ") AND ([PresentadorNombre] = @Original_PresentadorNombre) AND ([RegimenPorDefect"& _ 
                "o] = @Original_RegimenPorDefecto) AND ([FechaSII_Inicial] = @Original_FechaSII_I"& _ 
                "nicial) AND ([FechaSII_Final] = @Original_FechaSII_Final) AND ([LimiteAgrupacion"& _ 
                "] = @Original_LimiteAgrupacion) AND ([VersionSII] = @Original_VersionSII) AND (["& _ 
                "RutaFacturasEmitidas] = @Original_RutaFacturasEmitidas) AND ([RutaFacturasEmitida"& _ 
                "sPrueba] = @Original_RutaFacturasEmitidasPrueba) AND ([RutaCobrosEfectivo] = @Or"& _ 
                "iginal_RutaCobrosEfectivo) AND ([RutaCobrosEfectivoPrueba] = @Original_RutaCobro"& _ 
                "sEfectivoPrueba) AND ([TipoCertificado] = @Original_TipoCertificado))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PresentadorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentadorNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PresentadorNombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentadorNombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegimenPorDefecto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenPorDefecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaSII_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSII_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaSII_Final", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSII_Final", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LimiteAgrupacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAgrupacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VersionSII", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "VersionSII", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaFacturasEmitidas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFacturasEmitidas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaFacturasEmitidasPrueba", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFacturasEmitidasPrueba", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaCobrosEfectivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaCobrosEfectivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaCobrosEfectivoPrueba", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaCobrosEfectivoPrueba", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoCertificado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoCertificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[SII_Config] ([Perfil], [ModoPruebas], [PresentadorNIF], [Prese"& _ 
                "ntadorNombre], [RegimenPorDefecto], [FechaSII_Inicial], [FechaSII_Final], [Limit"& _ 
                "eAgrupacion], [VersionSII], [RutaFacturasEmitidas], [RutaFacturasEmitidasPrueba]"& _ 
                ", [RutaCobrosEfectivo], [RutaCobrosEfectivoPrueba], [TipoCertificado]) VALUES (@"& _ 
                "Perfil, @ModoPruebas, @PresentadorNIF, @PresentadorNombre, @RegimenPorDefecto, @"& _ 
                "FechaSII_Inicial, @FechaSII_Final, @LimiteAgrupacion, @VersionSII, @RutaFacturas"& _ 
                "Emitidas, @RutaFacturasEmitidasPrueba, @RutaCobrosEfectivo, @RutaCobrosEfectivoP"& _ 
                "rueba, @TipoCertificado);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Perfil, ModoPruebas, PresentadorNIF, Presenta"& _ 
                "dorNombre, RegimenPorDefecto, FechaSII_Inicial, FechaSII_Final, LimiteAgrupacion"& _ 
                ", VersionSII, RutaFacturasEmitidas, RutaFacturasEmitidasPrueba, RutaCobrosEfectiv"& _ 
                "o, RutaCobrosEfectivoPrueba, TipoCertificado FROM SII_Config WHERE (Perfil = @Per"& _ 
                "fil)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PresentadorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentadorNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PresentadorNombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentadorNombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegimenPorDefecto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenPorDefecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaSII_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSII_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaSII_Final", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSII_Final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteAgrupacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAgrupacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VersionSII", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "VersionSII", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaFacturasEmitidas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFacturasEmitidas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaFacturasEmitidasPrueba", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFacturasEmitidasPrueba", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaCobrosEfectivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaCobrosEfectivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaCobrosEfectivoPrueba", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaCobrosEfectivoPrueba", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoCertificado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoCertificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[SII_Config] SET [Perfil] = @Perfil, [ModoPruebas] = @ModoPruebas, ["& _ 
                "PresentadorNIF] = @PresentadorNIF, [PresentadorNombre] = @PresentadorNombre, [Re"& _ 
                "gimenPorDefecto] = @RegimenPorDefecto, [FechaSII_Inicial] = @FechaSII_Inicial, ["& _ 
                "FechaSII_Final] = @FechaSII_Final, [LimiteAgrupacion] = @LimiteAgrupacion, [Vers"& _ 
                "ionSII] = @VersionSII, [RutaFacturasEmitidas] = @RutaFacturasEmitidas, [RutaFactu"& _ 
                "rasEmitidasPrueba] = @RutaFacturasEmitidasPrueba, [RutaCobrosEfectivo] = @RutaCo"& _ 
                "brosEfectivo, [RutaCobrosEfectivoPrueba] = @RutaCobrosEfectivoPrueba, [TipoCerti"& _ 
                "ficado] = @TipoCertificado WHERE (([Perfil] = @Original_Perfil) AND ([ModoPruebas"& _ 
                "] = @Original_ModoPruebas) AND ([PresentadorNIF] = @Original_PresentadorNIF) AND"& _ 
                " ([PresentadorNombre] = @Original_PresentadorNombre) AND ([RegimenPorDefecto] = "& _ 
                "@Original_RegimenPorDefecto) AND ([FechaSII_Inicial] = @Original_FechaSII_Inicia"& _ 
                "l) AND ([FechaSII_Final] = @Original_FechaSII_Final) AND ([LimiteAgrupacion] = @"& _ 
                "Original_LimiteAgrupacion) AND ([VersionSII] = @Original_VersionSII) AND ([RutaF"& _ 
                "acturasEmitidas] = @Original_RutaFacturasEmitidas) AND ([RutaFacturasEmitidasPru"& _ 
                "eba] = @Original_RutaFacturasEmitidasPrueba) AND ([RutaCobrosEfectivo] = @Origin"& _ 
                "al_RutaCobrosEfectivo) AND ([RutaCobrosEfectivoPrueba] = @Original_RutaCobrosEfe"& _ 
                "ctivoPrueba) AND ([TipoCertificado] = @Original_TipoCertificado));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT P"& _ 
                "erfil, ModoPruebas, PresentadorNIF, PresentadorNombre, RegimenPorDefecto, FechaS"& _ 
                "II_Inicial, FechaSII_Final, LimiteAgrupacion, VersionSII, RutaFacturasEmitidas, "& _ 
                "RutaFacturasEmitidasPrueba, RutaCobrosEfectivo, RutaCobrosEfectivoPrueba, TipoCer"& _ 
                "tificado FROM SII_Config WHERE (Perfil = @Perfil)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PresentadorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentadorNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PresentadorNombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentadorNombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegimenPorDefecto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenPorDefecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaSII_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSII_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaSII_Final", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSII_Final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LimiteAgrupacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAgrupacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VersionSII", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "VersionSII", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaFacturasEmitidas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFacturasEmitidas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaFacturasEmitidasPrueba", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFacturasEmitidasPrueba", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaCobrosEfectivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaCobrosEfectivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaCobrosEfectivoPrueba", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaCobrosEfectivoPrueba", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoCertificado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoCertificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PresentadorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentadorNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PresentadorNombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresentadorNombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegimenPorDefecto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenPorDefecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaSII_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSII_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaSII_Final", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSII_Final", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LimiteAgrupacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "LimiteAgrupacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VersionSII", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "VersionSII", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaFacturasEmitidas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFacturasEmitidas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaFacturasEmitidasPrueba", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaFacturasEmitidasPrueba", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaCobrosEfectivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaCobrosEfectivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaCobrosEfectivoPrueba", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaCobrosEfectivoPrueba", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoCertificado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoCertificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Perfil, ModoPruebas, PresentadorNIF, PresentadorNombre, RegimenPorDefecto,"& _ 
                " FechaSII_Inicial, FechaSII_Final, LimiteAgrupacion, VersionSII, RutaFacturasEmi"& _ 
                "tidas, RutaFacturasEmitidasPrueba, RutaCobrosEfectivo, RutaCobrosEfectivoPrueba,"& _ 
                " TipoCertificado FROM dbo.SII_Config"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsSII_Config.SII_ConfigDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsSII_Config.SII_ConfigDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsSII_Config.SII_ConfigDataTable = New DsSII_Config.SII_ConfigDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsSII_Config.SII_ConfigDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsSII_Config) As Integer
            Return Me.Adapter.Update(dataSet, "SII_Config")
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
        Public Overloads Overridable Function Delete(ByVal Original_Perfil As Decimal, ByVal Original_ModoPruebas As Boolean, ByVal Original_PresentadorNIF As String, ByVal Original_PresentadorNombre As String, ByVal Original_RegimenPorDefecto As Integer, ByVal Original_FechaSII_Inicial As Date, ByVal Original_FechaSII_Final As Date, ByVal Original_LimiteAgrupacion As Decimal, ByVal Original_VersionSII As Decimal, ByVal Original_RutaFacturasEmitidas As String, ByVal Original_RutaFacturasEmitidasPrueba As String, ByVal Original_RutaCobrosEfectivo As String, ByVal Original_RutaCobrosEfectivoPrueba As String, ByVal Original_TipoCertificado As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Perfil,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ModoPruebas,Boolean)
            If (Original_PresentadorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PresentadorNIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_PresentadorNIF,String)
            End If
            If (Original_PresentadorNombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PresentadorNombre")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_PresentadorNombre,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_RegimenPorDefecto,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_FechaSII_Inicial,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_FechaSII_Final,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_LimiteAgrupacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_VersionSII,Decimal)
            If (Original_RutaFacturasEmitidas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaFacturasEmitidas")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_RutaFacturasEmitidas,String)
            End If
            If (Original_RutaFacturasEmitidasPrueba Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaFacturasEmitidasPrueba")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_RutaFacturasEmitidasPrueba,String)
            End If
            If (Original_RutaCobrosEfectivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaCobrosEfectivo")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_RutaCobrosEfectivo,String)
            End If
            If (Original_RutaCobrosEfectivoPrueba Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaCobrosEfectivoPrueba")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_RutaCobrosEfectivoPrueba,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_TipoCertificado,Integer)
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
        Public Overloads Overridable Function Insert(ByVal Perfil As Decimal, ByVal ModoPruebas As Boolean, ByVal PresentadorNIF As String, ByVal PresentadorNombre As String, ByVal RegimenPorDefecto As Integer, ByVal FechaSII_Inicial As Date, ByVal FechaSII_Final As Date, ByVal LimiteAgrupacion As Decimal, ByVal VersionSII As Decimal, ByVal RutaFacturasEmitidas As String, ByVal RutaFacturasEmitidasPrueba As String, ByVal RutaCobrosEfectivo As String, ByVal RutaCobrosEfectivoPrueba As String, ByVal TipoCertificado As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Perfil,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ModoPruebas,Boolean)
            If (PresentadorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PresentadorNIF")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(PresentadorNIF,String)
            End If
            If (PresentadorNombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PresentadorNombre")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PresentadorNombre,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(RegimenPorDefecto,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(FechaSII_Inicial,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(FechaSII_Final,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(LimiteAgrupacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(VersionSII,Decimal)
            If (RutaFacturasEmitidas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaFacturasEmitidas")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(RutaFacturasEmitidas,String)
            End If
            If (RutaFacturasEmitidasPrueba Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaFacturasEmitidasPrueba")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(RutaFacturasEmitidasPrueba,String)
            End If
            If (RutaCobrosEfectivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaCobrosEfectivo")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(RutaCobrosEfectivo,String)
            End If
            If (RutaCobrosEfectivoPrueba Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaCobrosEfectivoPrueba")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(RutaCobrosEfectivoPrueba,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(TipoCertificado,Integer)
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
        Public Overloads Overridable Function Update(ByVal Perfil As Decimal, ByVal ModoPruebas As Boolean, ByVal PresentadorNIF As String, ByVal PresentadorNombre As String, ByVal RegimenPorDefecto As Integer, ByVal FechaSII_Inicial As Date, ByVal FechaSII_Final As Date, ByVal LimiteAgrupacion As Decimal, ByVal VersionSII As Decimal, ByVal RutaFacturasEmitidas As String, ByVal RutaFacturasEmitidasPrueba As String, ByVal RutaCobrosEfectivo As String, ByVal RutaCobrosEfectivoPrueba As String, ByVal TipoCertificado As Integer, ByVal Original_Perfil As Decimal, ByVal Original_ModoPruebas As Boolean, ByVal Original_PresentadorNIF As String, ByVal Original_PresentadorNombre As String, ByVal Original_RegimenPorDefecto As Integer, ByVal Original_FechaSII_Inicial As Date, ByVal Original_FechaSII_Final As Date, ByVal Original_LimiteAgrupacion As Decimal, ByVal Original_VersionSII As Decimal, ByVal Original_RutaFacturasEmitidas As String, ByVal Original_RutaFacturasEmitidasPrueba As String, ByVal Original_RutaCobrosEfectivo As String, ByVal Original_RutaCobrosEfectivoPrueba As String, ByVal Original_TipoCertificado As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ModoPruebas,Boolean)
            If (PresentadorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PresentadorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(PresentadorNIF,String)
            End If
            If (PresentadorNombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PresentadorNombre")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PresentadorNombre,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(RegimenPorDefecto,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(FechaSII_Inicial,Date)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(FechaSII_Final,Date)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LimiteAgrupacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(VersionSII,Decimal)
            If (RutaFacturasEmitidas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaFacturasEmitidas")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(RutaFacturasEmitidas,String)
            End If
            If (RutaFacturasEmitidasPrueba Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaFacturasEmitidasPrueba")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(RutaFacturasEmitidasPrueba,String)
            End If
            If (RutaCobrosEfectivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaCobrosEfectivo")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(RutaCobrosEfectivo,String)
            End If
            If (RutaCobrosEfectivoPrueba Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaCobrosEfectivoPrueba")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(RutaCobrosEfectivoPrueba,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(TipoCertificado,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_ModoPruebas,Boolean)
            If (Original_PresentadorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PresentadorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_PresentadorNIF,String)
            End If
            If (Original_PresentadorNombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PresentadorNombre")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_PresentadorNombre,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_RegimenPorDefecto,Integer)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_FechaSII_Inicial,Date)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_FechaSII_Final,Date)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_LimiteAgrupacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_VersionSII,Decimal)
            If (Original_RutaFacturasEmitidas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaFacturasEmitidas")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_RutaFacturasEmitidas,String)
            End If
            If (Original_RutaFacturasEmitidasPrueba Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaFacturasEmitidasPrueba")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_RutaFacturasEmitidasPrueba,String)
            End If
            If (Original_RutaCobrosEfectivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaCobrosEfectivo")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_RutaCobrosEfectivo,String)
            End If
            If (Original_RutaCobrosEfectivoPrueba Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaCobrosEfectivoPrueba")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_RutaCobrosEfectivoPrueba,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_TipoCertificado,Integer)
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
        Public Overloads Overridable Function Update(ByVal ModoPruebas As Boolean, ByVal PresentadorNIF As String, ByVal PresentadorNombre As String, ByVal RegimenPorDefecto As Integer, ByVal FechaSII_Inicial As Date, ByVal FechaSII_Final As Date, ByVal LimiteAgrupacion As Decimal, ByVal VersionSII As Decimal, ByVal RutaFacturasEmitidas As String, ByVal RutaFacturasEmitidasPrueba As String, ByVal RutaCobrosEfectivo As String, ByVal RutaCobrosEfectivoPrueba As String, ByVal TipoCertificado As Integer, ByVal Original_Perfil As Decimal, ByVal Original_ModoPruebas As Boolean, ByVal Original_PresentadorNIF As String, ByVal Original_PresentadorNombre As String, ByVal Original_RegimenPorDefecto As Integer, ByVal Original_FechaSII_Inicial As Date, ByVal Original_FechaSII_Final As Date, ByVal Original_LimiteAgrupacion As Decimal, ByVal Original_VersionSII As Decimal, ByVal Original_RutaFacturasEmitidas As String, ByVal Original_RutaFacturasEmitidasPrueba As String, ByVal Original_RutaCobrosEfectivo As String, ByVal Original_RutaCobrosEfectivoPrueba As String, ByVal Original_TipoCertificado As Integer) As Integer
            Return Me.Update(Original_Perfil, ModoPruebas, PresentadorNIF, PresentadorNombre, RegimenPorDefecto, FechaSII_Inicial, FechaSII_Final, LimiteAgrupacion, VersionSII, RutaFacturasEmitidas, RutaFacturasEmitidasPrueba, RutaCobrosEfectivo, RutaCobrosEfectivoPrueba, TipoCertificado, Original_Perfil, Original_ModoPruebas, Original_PresentadorNIF, Original_PresentadorNombre, Original_RegimenPorDefecto, Original_FechaSII_Inicial, Original_FechaSII_Final, Original_LimiteAgrupacion, Original_VersionSII, Original_RutaFacturasEmitidas, Original_RutaFacturasEmitidasPrueba, Original_RutaCobrosEfectivo, Original_RutaCobrosEfectivoPrueba, Original_TipoCertificado)
        End Function
    End Class
    
End Namespace
