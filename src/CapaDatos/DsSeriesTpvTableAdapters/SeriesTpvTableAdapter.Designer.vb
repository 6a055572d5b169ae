Namespace DsSeriesTpvTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SeriesTpvTableAdapter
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
            tableMapping.DataSetTable = "SeriesTpv"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Descripcion_Abreviada", "Descripcion_Abreviada")
            tableMapping.ColumnMappings.Add("Iva_Incluido", "Iva_Incluido")
            tableMapping.ColumnMappings.Add("IvaGeneral_IvaArticulo", "IvaGeneral_IvaArticulo")
            tableMapping.ColumnMappings.Add("Tipo_Iva", "Tipo_Iva")
            tableMapping.ColumnMappings.Add("Diseno_Facturas", "Diseno_Facturas")
            tableMapping.ColumnMappings.Add("Diseno_Facturas_Opcional", "Diseno_Facturas_Opcional")
            tableMapping.ColumnMappings.Add("Diseno_Comprobantes", "Diseno_Comprobantes")
            tableMapping.ColumnMappings.Add("Diseno_SDO", "Diseno_SDO")
            tableMapping.ColumnMappings.Add("Diseno_Ticket_Regalo", "Diseno_Ticket_Regalo")
            tableMapping.ColumnMappings.Add("Diseno_Albaranes", "Diseno_Albaranes")
            tableMapping.ColumnMappings.Add("Tipo_Documento", "Tipo_Documento")
            tableMapping.ColumnMappings.Add("Cta_Clientes", "Cta_Clientes")
            tableMapping.ColumnMappings.Add("Cta_Ventas", "Cta_Ventas")
            tableMapping.ColumnMappings.Add("Cta_Propinas", "Cta_Propinas")
            tableMapping.ColumnMappings.Add("SerieContaplus", "SerieContaplus")
            tableMapping.ColumnMappings.Add("Separado_Agrupado", "Separado_Agrupado")
            tableMapping.ColumnMappings.Add("AgruparCantidad", "AgruparCantidad")
            tableMapping.ColumnMappings.Add("RupturaCliente", "RupturaCliente")
            tableMapping.ColumnMappings.Add("CtaClienteGeneral_Propia", "CtaClienteGeneral_Propia")
            tableMapping.ColumnMappings.Add("AplicarCtaPorArticulo", "AplicarCtaPorArticulo")
            tableMapping.ColumnMappings.Add("Contador_Documentos", "Contador_Documentos")
            tableMapping.ColumnMappings.Add("Contador_TicketsAgrupados", "Contador_TicketsAgrupados")
            tableMapping.ColumnMappings.Add("Serie_Inactiva", "Serie_Inactiva")
            tableMapping.ColumnMappings.Add("VendedorNIF", "VendedorNIF")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [SeriesTpv] WHERE (([Serie] = @Original_Serie) AND ([Descripcion] = @"& _ 
                "Original_Descripcion) AND ([Descripcion_Abreviada] = @Original_Descripcion_Abrev"& _ 
                "iada) AND ([Iva_Incluido] = @Original_Iva_Incluido) AND ([IvaGeneral_IvaArticulo"& _ 
                "] = @Original_IvaGeneral_IvaArticulo) AND ([Tipo_Iva] = @Original_Tipo_Iva) AND "& _ 
                "([Diseno_Facturas] = @Original_Diseno_Facturas) AND ([Diseno_Facturas_Opcional] "& _ 
                "= @Original_Diseno_Facturas_Opcional) AND ([Diseno_Comprobantes] = @Original_Dis"& _ 
                "eno_Comprobantes) AND ([Diseno_SDO] = @Original_Diseno_SDO) AND ([Diseno_Ticket_"& _ 
                "Regalo] = @Original_Diseno_Ticket_Regalo) AND ([Diseno_Albaranes] = @Original_Di"& _ 
                "seno_Albaranes) AND ([Tipo_Documento] = @Original_Tipo_Documento) AND ([Cta_Clien"& _ 
                "tes] = @Original_Cta_Clientes) AND ([Cta_Ventas] = @Original_Cta_Ventas) AND ([Ct"& _ 
                "a_Propinas] = @Original_Cta_Propinas) AND ([SerieContaplus] = @Original_SerieCon"& _ 
                "taplus) AND ([Separado_Agrupado] = @Original_Separado_Agrupado) AND ([AgruparCan"& _ 
                "tidad] = @Original_AgruparCantidad) AND ([RupturaCliente] = @Original_RupturaCli"& _ 
                "ente) AND ([CtaClienteGeneral_Propia] = @Original_CtaClienteGeneral_Propia) AND "& _ 
                "([AplicarCtaPorArticulo] = @Original_AplicarCtaPorArticulo) AND ([Contador_Docum"& _ 
                "entos] = @Original_Contador_Documentos) AND ([Contador_TicketsAgrupados] = @Origi"& _ 
                "nal_Contador_TicketsAgrupados) AND ([Serie_Inactiva] = @Original_Serie_Inactiva)"& _ 
                " AND ([VendedorNIF] = @Original_VendedorNIF))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IvaGeneral_IvaArticulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "IvaGeneral_IvaArticulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Facturas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Facturas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Facturas_Opcional", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Facturas_Opcional", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Comprobantes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobantes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Ticket_Regalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Ticket_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Albaranes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Clientes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Clientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Propinas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Propinas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieContaplus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieContaplus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Separado_Agrupado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Separado_Agrupado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgruparCantidad", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "AgruparCantidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RupturaCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RupturaCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CtaClienteGeneral_Propia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "CtaClienteGeneral_Propia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_Documentos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Contador_Documentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_TicketsAgrupados", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Contador_TicketsAgrupados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Inactiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Inactiva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [SeriesTpv] ([Serie], [Descripcion], [Descripcion_Abreviada], [Iva_In"& _ 
                "cluido], [IvaGeneral_IvaArticulo], [Tipo_Iva], [Diseno_Facturas], [Diseno_Factur"& _ 
                "as_Opcional], [Diseno_Comprobantes], [Diseno_SDO], [Diseno_Ticket_Regalo], [Dise"& _ 
                "no_Albaranes], [Tipo_Documento], [Cta_Clientes], [Cta_Ventas], [Cta_Propinas], ["& _ 
                "SerieContaplus], [Separado_Agrupado], [AgruparCantidad], [RupturaCliente], [CtaCl"& _ 
                "ienteGeneral_Propia], [AplicarCtaPorArticulo], [Contador_Documentos], [Contador_"& _ 
                "TicketsAgrupados], [Serie_Inactiva], [VendedorNIF]) VALUES (@Serie, @Descripcion"& _ 
                ", @Descripcion_Abreviada, @Iva_Incluido, @IvaGeneral_IvaArticulo, @Tipo_Iva, @Di"& _ 
                "seno_Facturas, @Diseno_Facturas_Opcional, @Diseno_Comprobantes, @Diseno_SDO, @Di"& _ 
                "seno_Ticket_Regalo, @Diseno_Albaranes, @Tipo_Documento, @Cta_Clientes, @Cta_Vent"& _ 
                "as, @Cta_Propinas, @SerieContaplus, @Separado_Agrupado, @AgruparCantidad, @Ruptu"& _ 
                "raCliente, @CtaClienteGeneral_Propia, @AplicarCtaPorArticulo, @Contador_Document"& _ 
                "os, @Contador_TicketsAgrupados, @Serie_Inactiva, @VendedorNIF);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "Serie, Descripcion, Descripcion_Abreviada, Iva_Incluido, IvaGeneral_IvaArticulo,"& _ 
                " Tipo_Iva, Diseno_Facturas, Diseno_Facturas_Opcional, Diseno_Comprobantes, Diseno"& _ 
                "_SDO, Diseno_Ticket_Regalo, Diseno_Albaranes, Tipo_Documento, Cta_Clientes, Cta_"& _ 
                "Ventas, Cta_Propinas, SerieContaplus, Separado_Agrupado, AgruparCantidad, Ruptur"& _ 
                "aCliente, CtaClienteGeneral_Propia, AplicarCtaPorArticulo, Contador_Documentos, C"& _ 
                "ontador_TicketsAgrupados, Serie_Inactiva, VendedorNIF FROM SeriesTpv WHERE (Serie"& _ 
                " = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IvaGeneral_IvaArticulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "IvaGeneral_IvaArticulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Facturas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Facturas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Facturas_Opcional", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Facturas_Opcional", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Comprobantes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobantes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Ticket_Regalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Ticket_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Albaranes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Clientes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Clientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Propinas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Propinas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieContaplus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieContaplus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Separado_Agrupado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Separado_Agrupado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgruparCantidad", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "AgruparCantidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RupturaCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RupturaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CtaClienteGeneral_Propia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "CtaClienteGeneral_Propia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_Documentos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Contador_Documentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_TicketsAgrupados", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Contador_TicketsAgrupados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Inactiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Inactiva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [SeriesTpv] SET [Serie] = @Serie, [Descripcion] = @Descripcion, [Descripci"& _ 
                "on_Abreviada] = @Descripcion_Abreviada, [Iva_Incluido] = @Iva_Incluido, [IvaGene"& _ 
                "ral_IvaArticulo] = @IvaGeneral_IvaArticulo, [Tipo_Iva] = @Tipo_Iva, [Diseno_Fact"& _ 
                "uras] = @Diseno_Facturas, [Diseno_Facturas_Opcional] = @Diseno_Facturas_Opcional,"& _ 
                " [Diseno_Comprobantes] = @Diseno_Comprobantes, [Diseno_SDO] = @Diseno_SDO, [Dise"& _ 
                "no_Ticket_Regalo] = @Diseno_Ticket_Regalo, [Diseno_Albaranes] = @Diseno_Albarane"& _ 
                "s, [Tipo_Documento] = @Tipo_Documento, [Cta_Clientes] = @Cta_Clientes, [Cta_Venta"& _ 
                "s] = @Cta_Ventas, [Cta_Propinas] = @Cta_Propinas, [SerieContaplus] = @SerieConta"& _ 
                "plus, [Separado_Agrupado] = @Separado_Agrupado, [AgruparCantidad] = @AgruparCant"& _ 
                "idad, [RupturaCliente] = @RupturaCliente, [CtaClienteGeneral_Propia] = @CtaClient"& _ 
                "eGeneral_Propia, [AplicarCtaPorArticulo] = @AplicarCtaPorArticulo, [Contador_Docu"& _ 
                "mentos] = @Contador_Documentos, [Contador_TicketsAgrupados] = @Contador_TicketsAg"& _ 
                "rupados, [Serie_Inactiva] = @Serie_Inactiva, [VendedorNIF] = @VendedorNIF WHERE ("& _ 
                "([Serie] = @Original_Serie) AND ([Descripcion] = @Original_Descripcion) AND ([Des"& _ 
                "cripcion_Abreviada] = @Original_Descripcion_Abreviada) AND ([Iva_Incluido] = @Or"& _ 
                "iginal_Iva_Incluido) AND ([IvaGeneral_IvaArticulo] = @Original_IvaGeneral_IvaArti"& _ 
                "culo) AND ([Tipo_Iva] = @Original_Tipo_Iva) AND ([Diseno_Facturas] = @Original_Di"& _ 
                "seno_Facturas) AND ([Diseno_Facturas_Opcional] = @Original_Diseno_Facturas_Opcion"& _ 
                "al) AND ([Diseno_Comprobantes] = @Original_Diseno_Comprobantes) AND ([Diseno_SDO]"& _ 
                " = @Original_Diseno_SDO) AND ([Diseno_Ticket_Regalo] = @Original_Diseno_Ticket_Re"& _ 
                "galo) AND ([Diseno_Albaranes] = @Original_Diseno_Albaranes) AND ([Tipo_Documento]"& _ 
                " = @Original_Tipo_Documento) AND ([Cta_Clientes] = @Original_Cta_Clientes) AND ("& _ 
                "[Cta_Ventas] = @Original_Cta_Ventas) AND ([Cta_Propinas] = @Original_Cta_Propinas"& _ 
                ") AND ([SerieContaplus] = @Original_SerieContaplus) AND ([Separado_Agrupado] = @O"& _ 
                "riginal_Separado_Agrupado) AND ([AgruparCantidad] = @Original_AgruparCantidad) AN"& _ 
                "D ([RupturaCliente] = @Original_RupturaCliente) AND ([CtaClienteGeneral_Propia] "& _ 
                "= @Original_CtaClienteGeneral_Propia) AND ([AplicarCtaPorArticulo] = @Original_Ap"& _ 
                "licarCtaPorArticulo) AND ([Contador_Documentos] = @Original_Contador_Documentos)"& _ 
                " AND ([Contador_TicketsAgrupados] = @Original_Contador_TicketsAgrupados) AND ([Se"& _ 
                "rie_Inactiva] = @Original_Serie_Inactiva) AND ([VendedorNIF] = @Original_Vendedor"& _ 
                "NIF));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Descripcion, Descripcion_Abreviada, Iva_Incl"& _ 
                "uido, IvaGeneral_IvaArticulo, Tipo_Iva, Diseno_Facturas, Diseno_Facturas_Opciona"& _ 
                "l, Diseno_Comprobantes, Diseno_SDO, Diseno_Ticket_Regalo, Diseno_Albaranes, Tipo_"& _ 
                "Documento, Cta_Clientes, Cta_Ventas, Cta_Propinas, SerieContaplus, Separado_Agrup"& _ 
                "ado, AgruparCantidad, RupturaCliente, CtaClienteGeneral_Propia, AplicarCtaPorArt"& _ 
                "iculo, Contador_Documentos, Contador_TicketsAgrupados, Serie_Inactiva, VendedorNI"& _ 
                "F FROM SeriesTpv WHERE (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IvaGeneral_IvaArticulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "IvaGeneral_IvaArticulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Facturas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Facturas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Facturas_Opcional", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Facturas_Opcional", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Comprobantes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobantes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Ticket_Regalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Ticket_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Albaranes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Documento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Clientes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Clientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Propinas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Propinas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieContaplus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieContaplus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Separado_Agrupado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Separado_Agrupado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgruparCantidad", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "AgruparCantidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RupturaCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RupturaCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CtaClienteGeneral_Propia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "CtaClienteGeneral_Propia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_Documentos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Contador_Documentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_TicketsAgrupados", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Contador_TicketsAgrupados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Inactiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Inactiva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Abreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Abreviada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IvaGeneral_IvaArticulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "IvaGeneral_IvaArticulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo_Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Facturas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Facturas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Facturas_Opcional", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Facturas_Opcional", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Comprobantes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobantes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Ticket_Regalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Ticket_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Albaranes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Documento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Clientes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Clientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Propinas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Propinas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieContaplus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieContaplus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Separado_Agrupado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Separado_Agrupado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgruparCantidad", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "AgruparCantidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RupturaCliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RupturaCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CtaClienteGeneral_Propia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "CtaClienteGeneral_Propia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_Documentos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Contador_Documentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_TicketsAgrupados", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Contador_TicketsAgrupados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Inactiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Inactiva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Serie, Descripcion, Descripcion_Abreviada, Iva_Incluido, IvaGene"& _ 
                "ral_IvaArticulo, Tipo_Iva, Diseno_Facturas, Diseno_Facturas_Opcional, Diseno_Com"& _ 
                "probantes, Diseno_SDO, Diseno_Ticket_Regalo, Diseno_Albaranes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " Tipo_Documento, Cta_Clientes, Cta_Ventas, Cta_Propinas, SerieContaplus, Separad"& _ 
                "o_Agrupado, AgruparCantidad, RupturaCliente, CtaClienteGeneral_Propia, AplicarCta"& _ 
                "PorArticulo, Contador_Documentos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " Contador_TicketsAgrupados, Serie_Inactiva, VendedorNIF"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM       "& _ 
                "     SeriesTpv"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsSeriesTpv.SeriesTpvDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsSeriesTpv.SeriesTpvDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsSeriesTpv.SeriesTpvDataTable = New DsSeriesTpv.SeriesTpvDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsSeriesTpv.SeriesTpvDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsSeriesTpv) As Integer
            Return Me.Adapter.Update(dataSet, "SeriesTpv")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_Descripcion As String, ByVal Original_Descripcion_Abreviada As String, ByVal Original_Iva_Incluido As Boolean, ByVal Original_IvaGeneral_IvaArticulo As Decimal, ByVal Original_Tipo_Iva As Decimal, ByVal Original_Diseno_Facturas As String, ByVal Original_Diseno_Facturas_Opcional As String, ByVal Original_Diseno_Comprobantes As String, ByVal Original_Diseno_SDO As String, ByVal Original_Diseno_Ticket_Regalo As String, ByVal Original_Diseno_Albaranes As String, ByVal Original_Tipo_Documento As Decimal, ByVal Original_Cta_Clientes As String, ByVal Original_Cta_Ventas As String, ByVal Original_Cta_Propinas As String, ByVal Original_SerieContaplus As String, ByVal Original_Separado_Agrupado As Decimal, ByVal Original_AgruparCantidad As Decimal, ByVal Original_RupturaCliente As Boolean, ByVal Original_CtaClienteGeneral_Propia As Decimal, ByVal Original_AplicarCtaPorArticulo As Boolean, ByVal Original_Contador_Documentos As Decimal, ByVal Original_Contador_TicketsAgrupados As Decimal, ByVal Original_Serie_Inactiva As Boolean, ByVal Original_VendedorNIF As String) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            If (Original_Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Abreviada")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Descripcion_Abreviada,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Iva_Incluido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_IvaGeneral_IvaArticulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Tipo_Iva,Decimal)
            If (Original_Diseno_Facturas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Facturas")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Diseno_Facturas,String)
            End If
            If (Original_Diseno_Facturas_Opcional Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Facturas_Opcional")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Diseno_Facturas_Opcional,String)
            End If
            If (Original_Diseno_Comprobantes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Comprobantes")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Diseno_Comprobantes,String)
            End If
            If (Original_Diseno_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Diseno_SDO,String)
            End If
            If (Original_Diseno_Ticket_Regalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Ticket_Regalo")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Diseno_Ticket_Regalo,String)
            End If
            If (Original_Diseno_Albaranes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Albaranes")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Diseno_Albaranes,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Tipo_Documento,Decimal)
            If (Original_Cta_Clientes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Clientes")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Cta_Clientes,String)
            End If
            If (Original_Cta_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Ventas")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Cta_Ventas,String)
            End If
            If (Original_Cta_Propinas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Propinas")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Cta_Propinas,String)
            End If
            If (Original_SerieContaplus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieContaplus")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_SerieContaplus,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Separado_Agrupado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_AgruparCantidad,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_RupturaCliente,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_CtaClienteGeneral_Propia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_AplicarCtaPorArticulo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Contador_Documentos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Contador_TicketsAgrupados,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Serie_Inactiva,Boolean)
            If (Original_VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VendedorNIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_VendedorNIF,String)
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
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal Descripcion As String, ByVal Descripcion_Abreviada As String, ByVal Iva_Incluido As Boolean, ByVal IvaGeneral_IvaArticulo As Decimal, ByVal Tipo_Iva As Decimal, ByVal Diseno_Facturas As String, ByVal Diseno_Facturas_Opcional As String, ByVal Diseno_Comprobantes As String, ByVal Diseno_SDO As String, ByVal Diseno_Ticket_Regalo As String, ByVal Diseno_Albaranes As String, ByVal Tipo_Documento As Decimal, ByVal Cta_Clientes As String, ByVal Cta_Ventas As String, ByVal Cta_Propinas As String, ByVal SerieContaplus As String, ByVal Separado_Agrupado As Decimal, ByVal AgruparCantidad As Decimal, ByVal RupturaCliente As Boolean, ByVal CtaClienteGeneral_Propia As Decimal, ByVal AplicarCtaPorArticulo As Boolean, ByVal Contador_Documentos As Decimal, ByVal Contador_TicketsAgrupados As Decimal, ByVal Serie_Inactiva As Boolean, ByVal VendedorNIF As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Abreviada")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Descripcion_Abreviada,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Iva_Incluido,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(IvaGeneral_IvaArticulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Tipo_Iva,Decimal)
            If (Diseno_Facturas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Facturas")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Diseno_Facturas,String)
            End If
            If (Diseno_Facturas_Opcional Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Facturas_Opcional")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Diseno_Facturas_Opcional,String)
            End If
            If (Diseno_Comprobantes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Comprobantes")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Diseno_Comprobantes,String)
            End If
            If (Diseno_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Diseno_SDO,String)
            End If
            If (Diseno_Ticket_Regalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Ticket_Regalo")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Diseno_Ticket_Regalo,String)
            End If
            If (Diseno_Albaranes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Albaranes")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Diseno_Albaranes,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Tipo_Documento,Decimal)
            If (Cta_Clientes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Clientes")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Cta_Clientes,String)
            End If
            If (Cta_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Ventas")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Cta_Ventas,String)
            End If
            If (Cta_Propinas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Propinas")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Cta_Propinas,String)
            End If
            If (SerieContaplus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieContaplus")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SerieContaplus,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Separado_Agrupado,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(AgruparCantidad,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(RupturaCliente,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(CtaClienteGeneral_Propia,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(AplicarCtaPorArticulo,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Contador_Documentos,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Contador_TicketsAgrupados,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Serie_Inactiva,Boolean)
            If (VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VendedorNIF")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(VendedorNIF,String)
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
        Public Overloads Overridable Function Update(ByVal Serie As String, ByVal Descripcion As String, ByVal Descripcion_Abreviada As String, ByVal Iva_Incluido As Boolean, ByVal IvaGeneral_IvaArticulo As Decimal, ByVal Tipo_Iva As Decimal, ByVal Diseno_Facturas As String, ByVal Diseno_Facturas_Opcional As String, ByVal Diseno_Comprobantes As String, ByVal Diseno_SDO As String, ByVal Diseno_Ticket_Regalo As String, ByVal Diseno_Albaranes As String, ByVal Tipo_Documento As Decimal, ByVal Cta_Clientes As String, ByVal Cta_Ventas As String, ByVal Cta_Propinas As String, ByVal SerieContaplus As String, ByVal Separado_Agrupado As Decimal, ByVal AgruparCantidad As Decimal, ByVal RupturaCliente As Boolean, ByVal CtaClienteGeneral_Propia As Decimal, ByVal AplicarCtaPorArticulo As Boolean, ByVal Contador_Documentos As Decimal, ByVal Contador_TicketsAgrupados As Decimal, ByVal Serie_Inactiva As Boolean, ByVal VendedorNIF As String, ByVal Original_Serie As String, ByVal Original_Descripcion As String, ByVal Original_Descripcion_Abreviada As String, ByVal Original_Iva_Incluido As Boolean, ByVal Original_IvaGeneral_IvaArticulo As Decimal, ByVal Original_Tipo_Iva As Decimal, ByVal Original_Diseno_Facturas As String, ByVal Original_Diseno_Facturas_Opcional As String, ByVal Original_Diseno_Comprobantes As String, ByVal Original_Diseno_SDO As String, ByVal Original_Diseno_Ticket_Regalo As String, ByVal Original_Diseno_Albaranes As String, ByVal Original_Tipo_Documento As Decimal, ByVal Original_Cta_Clientes As String, ByVal Original_Cta_Ventas As String, ByVal Original_Cta_Propinas As String, ByVal Original_SerieContaplus As String, ByVal Original_Separado_Agrupado As Decimal, ByVal Original_AgruparCantidad As Decimal, ByVal Original_RupturaCliente As Boolean, ByVal Original_CtaClienteGeneral_Propia As Decimal, ByVal Original_AplicarCtaPorArticulo As Boolean, ByVal Original_Contador_Documentos As Decimal, ByVal Original_Contador_TicketsAgrupados As Decimal, ByVal Original_Serie_Inactiva As Boolean, ByVal Original_VendedorNIF As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Abreviada")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Descripcion_Abreviada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Iva_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(IvaGeneral_IvaArticulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Tipo_Iva,Decimal)
            If (Diseno_Facturas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Facturas")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Diseno_Facturas,String)
            End If
            If (Diseno_Facturas_Opcional Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Facturas_Opcional")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Diseno_Facturas_Opcional,String)
            End If
            If (Diseno_Comprobantes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Comprobantes")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Diseno_Comprobantes,String)
            End If
            If (Diseno_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_SDO")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Diseno_SDO,String)
            End If
            If (Diseno_Ticket_Regalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Ticket_Regalo")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Diseno_Ticket_Regalo,String)
            End If
            If (Diseno_Albaranes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Albaranes")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Diseno_Albaranes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Tipo_Documento,Decimal)
            If (Cta_Clientes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Clientes")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Cta_Clientes,String)
            End If
            If (Cta_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Cta_Ventas,String)
            End If
            If (Cta_Propinas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Propinas")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Cta_Propinas,String)
            End If
            If (SerieContaplus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieContaplus")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(SerieContaplus,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Separado_Agrupado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(AgruparCantidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(RupturaCliente,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(CtaClienteGeneral_Propia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(AplicarCtaPorArticulo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Contador_Documentos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Contador_TicketsAgrupados,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Serie_Inactiva,Boolean)
            If (VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VendedorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(VendedorNIF,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Serie,String)
            End If
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Descripcion,String)
            End If
            If (Original_Descripcion_Abreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Abreviada")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Descripcion_Abreviada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Iva_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_IvaGeneral_IvaArticulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Tipo_Iva,Decimal)
            If (Original_Diseno_Facturas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Facturas")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Diseno_Facturas,String)
            End If
            If (Original_Diseno_Facturas_Opcional Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Facturas_Opcional")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Diseno_Facturas_Opcional,String)
            End If
            If (Original_Diseno_Comprobantes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Comprobantes")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Diseno_Comprobantes,String)
            End If
            If (Original_Diseno_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_SDO")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Diseno_SDO,String)
            End If
            If (Original_Diseno_Ticket_Regalo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Ticket_Regalo")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Diseno_Ticket_Regalo,String)
            End If
            If (Original_Diseno_Albaranes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Albaranes")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Diseno_Albaranes,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Tipo_Documento,Decimal)
            If (Original_Cta_Clientes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Clientes")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Cta_Clientes,String)
            End If
            If (Original_Cta_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Cta_Ventas,String)
            End If
            If (Original_Cta_Propinas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Propinas")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Cta_Propinas,String)
            End If
            If (Original_SerieContaplus Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieContaplus")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_SerieContaplus,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Separado_Agrupado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_AgruparCantidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_RupturaCliente,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_CtaClienteGeneral_Propia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_AplicarCtaPorArticulo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Contador_Documentos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Contador_TicketsAgrupados,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Serie_Inactiva,Boolean)
            If (Original_VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VendedorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_VendedorNIF,String)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Descripcion_Abreviada As String, ByVal Iva_Incluido As Boolean, ByVal IvaGeneral_IvaArticulo As Decimal, ByVal Tipo_Iva As Decimal, ByVal Diseno_Facturas As String, ByVal Diseno_Facturas_Opcional As String, ByVal Diseno_Comprobantes As String, ByVal Diseno_SDO As String, ByVal Diseno_Ticket_Regalo As String, ByVal Diseno_Albaranes As String, ByVal Tipo_Documento As Decimal, ByVal Cta_Clientes As String, ByVal Cta_Ventas As String, ByVal Cta_Propinas As String, ByVal SerieContaplus As String, ByVal Separado_Agrupado As Decimal, ByVal AgruparCantidad As Decimal, ByVal RupturaCliente As Boolean, ByVal CtaClienteGeneral_Propia As Decimal, ByVal AplicarCtaPorArticulo As Boolean, ByVal Contador_Documentos As Decimal, ByVal Contador_TicketsAgrupados As Decimal, ByVal Serie_Inactiva As Boolean, ByVal VendedorNIF As String, ByVal Original_Serie As String, ByVal Original_Descripcion As String, ByVal Original_Descripcion_Abreviada As String, ByVal Original_Iva_Incluido As Boolean, ByVal Original_IvaGeneral_IvaArticulo As Decimal, ByVal Original_Tipo_Iva As Decimal, ByVal Original_Diseno_Facturas As String, ByVal Original_Diseno_Facturas_Opcional As String, ByVal Original_Diseno_Comprobantes As String, ByVal Original_Diseno_SDO As String, ByVal Original_Diseno_Ticket_Regalo As String, ByVal Original_Diseno_Albaranes As String, ByVal Original_Tipo_Documento As Decimal, ByVal Original_Cta_Clientes As String, ByVal Original_Cta_Ventas As String, ByVal Original_Cta_Propinas As String, ByVal Original_SerieContaplus As String, ByVal Original_Separado_Agrupado As Decimal, ByVal Original_AgruparCantidad As Decimal, ByVal Original_RupturaCliente As Boolean, ByVal Original_CtaClienteGeneral_Propia As Decimal, ByVal Original_AplicarCtaPorArticulo As Boolean, ByVal Original_Contador_Documentos As Decimal, ByVal Original_Contador_TicketsAgrupados As Decimal, ByVal Original_Serie_Inactiva As Boolean, ByVal Original_VendedorNIF As String) As Integer
            Return Me.Update(Original_Serie, Descripcion, Descripcion_Abreviada, Iva_Incluido, IvaGeneral_IvaArticulo, Tipo_Iva, Diseno_Facturas, Diseno_Facturas_Opcional, Diseno_Comprobantes, Diseno_SDO, Diseno_Ticket_Regalo, Diseno_Albaranes, Tipo_Documento, Cta_Clientes, Cta_Ventas, Cta_Propinas, SerieContaplus, Separado_Agrupado, AgruparCantidad, RupturaCliente, CtaClienteGeneral_Propia, AplicarCtaPorArticulo, Contador_Documentos, Contador_TicketsAgrupados, Serie_Inactiva, VendedorNIF, Original_Serie, Original_Descripcion, Original_Descripcion_Abreviada, Original_Iva_Incluido, Original_IvaGeneral_IvaArticulo, Original_Tipo_Iva, Original_Diseno_Facturas, Original_Diseno_Facturas_Opcional, Original_Diseno_Comprobantes, Original_Diseno_SDO, Original_Diseno_Ticket_Regalo, Original_Diseno_Albaranes, Original_Tipo_Documento, Original_Cta_Clientes, Original_Cta_Ventas, Original_Cta_Propinas, Original_SerieContaplus, Original_Separado_Agrupado, Original_AgruparCantidad, Original_RupturaCliente, Original_CtaClienteGeneral_Propia, Original_AplicarCtaPorArticulo, Original_Contador_Documentos, Original_Contador_TicketsAgrupados, Original_Serie_Inactiva, Original_VendedorNIF)
        End Function
    End Class
    
End Namespace
