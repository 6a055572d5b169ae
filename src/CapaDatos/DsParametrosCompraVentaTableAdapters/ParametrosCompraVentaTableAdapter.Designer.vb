Namespace DsParametrosCompraVentaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ParametrosCompraVentaTableAdapter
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
            tableMapping.DataSetTable = "ParametrosCompraVenta"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("ContadorCompras", "ContadorCompras")
            tableMapping.ColumnMappings.Add("SerieCompras", "SerieCompras")
            tableMapping.ColumnMappings.Add("CodProveedor", "CodProveedor")
            tableMapping.ColumnMappings.Add("CodAlbaProv", "CodAlbaProv")
            tableMapping.ColumnMappings.Add("TipoAlba", "TipoAlba")
            tableMapping.ColumnMappings.Add("IVA_Exento", "IVA_Exento")
            tableMapping.ColumnMappings.Add("ContadorVentas", "ContadorVentas")
            tableMapping.ColumnMappings.Add("SerieVentas", "SerieVentas")
            tableMapping.ColumnMappings.Add("CodCliente", "CodCliente")
            tableMapping.ColumnMappings.Add("CodRepresentante", "CodRepresentante")
            tableMapping.ColumnMappings.Add("AlmacenDefecto", "AlmacenDefecto")
            tableMapping.ColumnMappings.Add("AceptarCreditoSuperado", "AceptarCreditoSuperado")
            tableMapping.ColumnMappings.Add("FormaDePago", "FormaDePago")
            tableMapping.ColumnMappings.Add("TarifaVenta", "TarifaVenta")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[ParametrosCompraVenta] WHERE (([Codigo] = @Original_Codigo) A"& _ 
                "ND ([ContadorCompras] = @Original_ContadorCompras) AND ([SerieCompras] = @Origin"& _ 
                "al_SerieCompras) AND ([CodProveedor] = @Original_CodProveedor) AND ([CodAlbaProv"& _ 
                "] = @Original_CodAlbaProv) AND ([TipoAlba] = @Original_TipoAlba) AND ([IVA_Exent"& _ 
                "o] = @Original_IVA_Exento) AND ([ContadorVentas] = @Original_ContadorVentas) AND "& _ 
                "([SerieVentas] = @Original_SerieVentas) AND ([CodCliente] = @Original_CodCliente)"& _ 
                " AND ([CodRepresentante] = @Original_CodRepresentante) AND ([AlmacenDefecto] = @"& _ 
                "Original_AlmacenDefecto) AND ([AceptarCreditoSuperado] = @Original_AceptarCredit"& _ 
                "oSuperado) AND ([FormaDePago] = @Original_FormaDePago) AND ([TarifaVenta] = @Ori"& _ 
                "ginal_TarifaVenta))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContadorCompras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ContadorCompras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieCompras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieCompras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodProveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "CodProveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodAlbaProv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodAlbaProv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoAlba", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TipoAlba", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Exento", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Exento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContadorVentas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ContadorVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieVentas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodRepresentante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodRepresentante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AlmacenDefecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "AlmacenDefecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AceptarCreditoSuperado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AceptarCreditoSuperado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaDePago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaDePago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TarifaVenta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TarifaVenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[ParametrosCompraVenta] ([Codigo], [ContadorCompras], [SerieCom"& _ 
                "pras], [CodProveedor], [CodAlbaProv], [TipoAlba], [IVA_Exento], [ContadorVentas]"& _ 
                ", [SerieVentas], [CodCliente], [CodRepresentante], [AlmacenDefecto], [AceptarCred"& _ 
                "itoSuperado], [FormaDePago], [TarifaVenta]) VALUES (@Codigo, @ContadorCompras, @"& _ 
                "SerieCompras, @CodProveedor, @CodAlbaProv, @TipoAlba, @IVA_Exento, @ContadorVent"& _ 
                "as, @SerieVentas, @CodCliente, @CodRepresentante, @AlmacenDefecto, @AceptarCredi"& _ 
                "toSuperado, @FormaDePago, @TarifaVenta);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, ContadorCompras, SerieCompras, Cod"& _ 
                "Proveedor, CodAlbaProv, TipoAlba, IVA_Exento, ContadorVentas, SerieVentas, CodCli"& _ 
                "ente, CodRepresentante, AlmacenDefecto, AceptarCreditoSuperado, FormaDePago, Tar"& _ 
                "ifaVenta FROM ParametrosCompraVenta WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContadorCompras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ContadorCompras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieCompras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieCompras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodProveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "CodProveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodAlbaProv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodAlbaProv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoAlba", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TipoAlba", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Exento", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Exento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContadorVentas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ContadorVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieVentas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodRepresentante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodRepresentante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlmacenDefecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "AlmacenDefecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AceptarCreditoSuperado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AceptarCreditoSuperado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaDePago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaDePago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TarifaVenta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TarifaVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[ParametrosCompraVenta] SET [Codigo] = @Codigo, [ContadorCompras] = "& _ 
                "@ContadorCompras, [SerieCompras] = @SerieCompras, [CodProveedor] = @CodProveedor"& _ 
                ", [CodAlbaProv] = @CodAlbaProv, [TipoAlba] = @TipoAlba, [IVA_Exento] = @IVA_Exen"& _ 
                "to, [ContadorVentas] = @ContadorVentas, [SerieVentas] = @SerieVentas, [CodCliente"& _ 
                "] = @CodCliente, [CodRepresentante] = @CodRepresentante, [AlmacenDefecto] = @Alm"& _ 
                "acenDefecto, [AceptarCreditoSuperado] = @AceptarCreditoSuperado, [FormaDePago] ="& _ 
                " @FormaDePago, [TarifaVenta] = @TarifaVenta WHERE (([Codigo] = @Original_Codigo)"& _ 
                " AND ([ContadorCompras] = @Original_ContadorCompras) AND ([SerieCompras] = @Orig"& _ 
                "inal_SerieCompras) AND ([CodProveedor] = @Original_CodProveedor) AND ([CodAlbaPr"& _ 
                "ov] = @Original_CodAlbaProv) AND ([TipoAlba] = @Original_TipoAlba) AND ([IVA_Exe"& _ 
                "nto] = @Original_IVA_Exento) AND ([ContadorVentas] = @Original_ContadorVentas) AN"& _ 
                "D ([SerieVentas] = @Original_SerieVentas) AND ([CodCliente] = @Original_CodClien"& _ 
                "te) AND ([CodRepresentante] = @Original_CodRepresentante) AND ([AlmacenDefecto] "& _ 
                "= @Original_AlmacenDefecto) AND ([AceptarCreditoSuperado] = @Original_AceptarCre"& _ 
                "ditoSuperado) AND ([FormaDePago] = @Original_FormaDePago) AND ([TarifaVenta] = @"& _ 
                "Original_TarifaVenta));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, ContadorCompras, SerieCompras, CodProveedor,"& _ 
                " CodAlbaProv, TipoAlba, IVA_Exento, ContadorVentas, SerieVentas, CodCliente, CodR"& _ 
                "epresentante, AlmacenDefecto, AceptarCreditoSuperado, FormaDePago, TarifaVenta F"& _ 
                "ROM ParametrosCompraVenta WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContadorCompras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ContadorCompras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieCompras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieCompras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodProveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "CodProveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodAlbaProv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodAlbaProv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoAlba", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TipoAlba", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Exento", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Exento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContadorVentas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ContadorVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieVentas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodRepresentante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodRepresentante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlmacenDefecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "AlmacenDefecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AceptarCreditoSuperado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AceptarCreditoSuperado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaDePago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaDePago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TarifaVenta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TarifaVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContadorCompras", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ContadorCompras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieCompras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieCompras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodProveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "CodProveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodAlbaProv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodAlbaProv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoAlba", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TipoAlba", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Exento", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Exento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContadorVentas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "ContadorVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieVentas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodCliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CodCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodRepresentante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodRepresentante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AlmacenDefecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "AlmacenDefecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AceptarCreditoSuperado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AceptarCreditoSuperado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaDePago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "FormaDePago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TarifaVenta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TarifaVenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, ContadorCompras, SerieCompras, CodProveedor, CodAlbaProv, TipoAlba"& _ 
                ", IVA_Exento, ContadorVentas, SerieVentas, CodCliente, CodRepresentante, AlmacenD"& _ 
                "efecto, AceptarCreditoSuperado, FormaDePago, TarifaVenta FROM dbo.ParametrosComp"& _ 
                "raVenta"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsParametrosCompraVenta.ParametrosCompraVentaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsParametrosCompraVenta.ParametrosCompraVentaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsParametrosCompraVenta.ParametrosCompraVentaDataTable = New DsParametrosCompraVenta.ParametrosCompraVentaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsParametrosCompraVenta.ParametrosCompraVentaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsParametrosCompraVenta) As Integer
            Return Me.Adapter.Update(dataSet, "ParametrosCompraVenta")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_ContadorCompras As Decimal, ByVal Original_SerieCompras As String, ByVal Original_CodProveedor As Decimal, ByVal Original_CodAlbaProv As String, ByVal Original_TipoAlba As Decimal, ByVal Original_IVA_Exento As Boolean, ByVal Original_ContadorVentas As Decimal, ByVal Original_SerieVentas As String, ByVal Original_CodCliente As Decimal, ByVal Original_CodRepresentante As Decimal, ByVal Original_AlmacenDefecto As Decimal, ByVal Original_AceptarCreditoSuperado As Boolean, ByVal Original_FormaDePago As Decimal, ByVal Original_TarifaVenta As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ContadorCompras,Decimal)
            If (Original_SerieCompras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieCompras")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_SerieCompras,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_CodProveedor,Decimal)
            If (Original_CodAlbaProv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodAlbaProv")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CodAlbaProv,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_TipoAlba,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_IVA_Exento,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ContadorVentas,Decimal)
            If (Original_SerieVentas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieVentas")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SerieVentas,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_CodCliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CodRepresentante,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_AlmacenDefecto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_AceptarCreditoSuperado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_FormaDePago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_TarifaVenta,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal ContadorCompras As Decimal, ByVal SerieCompras As String, ByVal CodProveedor As Decimal, ByVal CodAlbaProv As String, ByVal TipoAlba As Decimal, ByVal IVA_Exento As Boolean, ByVal ContadorVentas As Decimal, ByVal SerieVentas As String, ByVal CodCliente As Decimal, ByVal CodRepresentante As Decimal, ByVal AlmacenDefecto As Decimal, ByVal AceptarCreditoSuperado As Boolean, ByVal FormaDePago As Decimal, ByVal TarifaVenta As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ContadorCompras,Decimal)
            If (SerieCompras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieCompras")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SerieCompras,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(CodProveedor,Decimal)
            If (CodAlbaProv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodAlbaProv")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(CodAlbaProv,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(TipoAlba,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(IVA_Exento,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(ContadorVentas,Decimal)
            If (SerieVentas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieVentas")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SerieVentas,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(CodCliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(CodRepresentante,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(AlmacenDefecto,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(AceptarCreditoSuperado,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(FormaDePago,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(TarifaVenta,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal ContadorCompras As Decimal, ByVal SerieCompras As String, ByVal CodProveedor As Decimal, ByVal CodAlbaProv As String, ByVal TipoAlba As Decimal, ByVal IVA_Exento As Boolean, ByVal ContadorVentas As Decimal, ByVal SerieVentas As String, ByVal CodCliente As Decimal, ByVal CodRepresentante As Decimal, ByVal AlmacenDefecto As Decimal, ByVal AceptarCreditoSuperado As Boolean, ByVal FormaDePago As Decimal, ByVal TarifaVenta As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_ContadorCompras As Decimal, ByVal Original_SerieCompras As String, ByVal Original_CodProveedor As Decimal, ByVal Original_CodAlbaProv As String, ByVal Original_TipoAlba As Decimal, ByVal Original_IVA_Exento As Boolean, ByVal Original_ContadorVentas As Decimal, ByVal Original_SerieVentas As String, ByVal Original_CodCliente As Decimal, ByVal Original_CodRepresentante As Decimal, ByVal Original_AlmacenDefecto As Decimal, ByVal Original_AceptarCreditoSuperado As Boolean, ByVal Original_FormaDePago As Decimal, ByVal Original_TarifaVenta As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ContadorCompras,Decimal)
            If (SerieCompras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieCompras")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SerieCompras,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CodProveedor,Decimal)
            If (CodAlbaProv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodAlbaProv")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CodAlbaProv,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TipoAlba,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IVA_Exento,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ContadorVentas,Decimal)
            If (SerieVentas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieVentas")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SerieVentas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CodCliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CodRepresentante,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(AlmacenDefecto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(AceptarCreditoSuperado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(FormaDePago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TarifaVenta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ContadorCompras,Decimal)
            If (Original_SerieCompras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieCompras")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_SerieCompras,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_CodProveedor,Decimal)
            If (Original_CodAlbaProv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodAlbaProv")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_CodAlbaProv,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_TipoAlba,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_IVA_Exento,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_ContadorVentas,Decimal)
            If (Original_SerieVentas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieVentas")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_SerieVentas,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_CodCliente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_CodRepresentante,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_AlmacenDefecto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_AceptarCreditoSuperado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_FormaDePago,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_TarifaVenta,Decimal)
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
        Public Overloads Overridable Function Update(ByVal ContadorCompras As Decimal, ByVal SerieCompras As String, ByVal CodProveedor As Decimal, ByVal CodAlbaProv As String, ByVal TipoAlba As Decimal, ByVal IVA_Exento As Boolean, ByVal ContadorVentas As Decimal, ByVal SerieVentas As String, ByVal CodCliente As Decimal, ByVal CodRepresentante As Decimal, ByVal AlmacenDefecto As Decimal, ByVal AceptarCreditoSuperado As Boolean, ByVal FormaDePago As Decimal, ByVal TarifaVenta As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_ContadorCompras As Decimal, ByVal Original_SerieCompras As String, ByVal Original_CodProveedor As Decimal, ByVal Original_CodAlbaProv As String, ByVal Original_TipoAlba As Decimal, ByVal Original_IVA_Exento As Boolean, ByVal Original_ContadorVentas As Decimal, ByVal Original_SerieVentas As String, ByVal Original_CodCliente As Decimal, ByVal Original_CodRepresentante As Decimal, ByVal Original_AlmacenDefecto As Decimal, ByVal Original_AceptarCreditoSuperado As Boolean, ByVal Original_FormaDePago As Decimal, ByVal Original_TarifaVenta As Decimal) As Integer
            Return Me.Update(Original_Codigo, ContadorCompras, SerieCompras, CodProveedor, CodAlbaProv, TipoAlba, IVA_Exento, ContadorVentas, SerieVentas, CodCliente, CodRepresentante, AlmacenDefecto, AceptarCreditoSuperado, FormaDePago, TarifaVenta, Original_Codigo, Original_ContadorCompras, Original_SerieCompras, Original_CodProveedor, Original_CodAlbaProv, Original_TipoAlba, Original_IVA_Exento, Original_ContadorVentas, Original_SerieVentas, Original_CodCliente, Original_CodRepresentante, Original_AlmacenDefecto, Original_AceptarCreditoSuperado, Original_FormaDePago, Original_TarifaVenta)
        End Function
    End Class
    
End Namespace
