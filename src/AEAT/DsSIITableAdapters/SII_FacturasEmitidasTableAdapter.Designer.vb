Namespace DsSIITableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SII_FacturasEmitidasTableAdapter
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
            tableMapping.DataSetTable = "SII_FacturasEmitidas"
            tableMapping.ColumnMappings.Add("Perfil", "Perfil")
            tableMapping.ColumnMappings.Add("ID_Factura", "ID_Factura")
            tableMapping.ColumnMappings.Add("Agrupada", "Agrupada")
            tableMapping.ColumnMappings.Add("ID_FacturaFinalAsiento", "ID_FacturaFinalAsiento")
            tableMapping.ColumnMappings.Add("FechaEmision", "FechaEmision")
            tableMapping.ColumnMappings.Add("TipoDocumento", "TipoDocumento")
            tableMapping.ColumnMappings.Add("Regimen", "Regimen")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("ContraparteNIF", "ContraparteNIF")
            tableMapping.ColumnMappings.Add("ContraparteRazon", "ContraparteRazon")
            tableMapping.ColumnMappings.Add("EstadoRegistro", "EstadoRegistro")
            tableMapping.ColumnMappings.Add("Modificada", "Modificada")
            tableMapping.ColumnMappings.Add("ErrorCodigo", "ErrorCodigo")
            tableMapping.ColumnMappings.Add("ErrorDescripcion", "ErrorDescripcion")
            tableMapping.ColumnMappings.Add("TimeStampPresentacion", "TimeStampPresentacion")
            tableMapping.ColumnMappings.Add("TimeStampUltimaModificacion", "TimeStampUltimaModificacion")
            tableMapping.ColumnMappings.Add("CSV", "CSV")
            tableMapping.ColumnMappings.Add("TotalFactura", "TotalFactura")
            tableMapping.ColumnMappings.Add("IVA1_Tipo", "IVA1_Tipo")
            tableMapping.ColumnMappings.Add("IVA1_Base", "IVA1_Base")
            tableMapping.ColumnMappings.Add("IVA1_Cuota", "IVA1_Cuota")
            tableMapping.ColumnMappings.Add("IVA1_TipoRE", "IVA1_TipoRE")
            tableMapping.ColumnMappings.Add("IVA1_CuotaRE", "IVA1_CuotaRE")
            tableMapping.ColumnMappings.Add("IVA2_Tipo", "IVA2_Tipo")
            tableMapping.ColumnMappings.Add("IVA2_Base", "IVA2_Base")
            tableMapping.ColumnMappings.Add("IVA2_Cuota", "IVA2_Cuota")
            tableMapping.ColumnMappings.Add("IVA2_TipoRE", "IVA2_TipoRE")
            tableMapping.ColumnMappings.Add("IVA2_CuotaRE", "IVA2_CuotaRE")
            tableMapping.ColumnMappings.Add("IVA3_Tipo", "IVA3_Tipo")
            tableMapping.ColumnMappings.Add("IVA3_Base", "IVA3_Base")
            tableMapping.ColumnMappings.Add("IVA3_Cuota", "IVA3_Cuota")
            tableMapping.ColumnMappings.Add("IVA3_TipoRE", "IVA3_TipoRE")
            tableMapping.ColumnMappings.Add("IVA3_CuotaRE", "IVA3_CuotaRE")
            tableMapping.ColumnMappings.Add("IVA4_Tipo", "IVA4_Tipo")
            tableMapping.ColumnMappings.Add("IVA4_Base", "IVA4_Base")
            tableMapping.ColumnMappings.Add("IVA4_Cuota", "IVA4_Cuota")
            tableMapping.ColumnMappings.Add("IVA4_TipoRE", "IVA4_TipoRE")
            tableMapping.ColumnMappings.Add("IVA4_CuotaRE", "IVA4_CuotaRE")
            tableMapping.ColumnMappings.Add("IVA5_Tipo", "IVA5_Tipo")
            tableMapping.ColumnMappings.Add("IVA5_Base", "IVA5_Base")
            tableMapping.ColumnMappings.Add("IVA5_Cuota", "IVA5_Cuota")
            tableMapping.ColumnMappings.Add("IVA5_TipoRE", "IVA5_TipoRE")
            tableMapping.ColumnMappings.Add("IVA5_CuotaRE", "IVA5_CuotaRE")
            tableMapping.ColumnMappings.Add("ModoPruebas", "ModoPruebas")
            tableMapping.ColumnMappings.Add("NIF_NoCensado", "NIF_NoCensado")
            tableMapping.ColumnMappings.Add("TipoDocumento_Cliente", "TipoDocumento_Cliente")
            tableMapping.ColumnMappings.Add("CodigoPaisResidencia_Cliente", "CodigoPaisResidencia_Cliente")
            tableMapping.ColumnMappings.Add("PrestacionServicio", "PrestacionServicio")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[SII_FacturasEmitidas] WHERE (([Perfil] = @Original_Perfil) AND"& _ 
                " ([ID_Factura] = @Original_ID_Factura) AND ([Agrupada] = @Original_Agrupada) AN"& _ 
                "D ([ID_FacturaFinalAsiento] = @Original_ID_FacturaFinalAsiento) AND ([FechaEmis"& _ 
                "ion] = @Original_FechaEmision) AND ([TipoDocumento] = @Original_TipoDocumento) A"& _ 
                "ND ([Regimen] = @Original_Regimen) AND ([Descripcion] = @Original_Descripcion) A"& _ 
                "ND ([ContraparteNIF] = @Original_ContraparteNIF) AND ([ContraparteRazon] = @Orig"& _ 
                "inal_ContraparteRazon) AND ([EstadoRegistro] = @Original_EstadoRegistro) AND ([M"& _ 
                "odificada] = @Original_Modificada) AND ([ErrorCodigo] = @Original_ErrorCodigo) A"& _ 
                "ND ([ErrorDescripcion] = @Original_ErrorDescripcion) AND ([TimeStampPresentacion"& _ 
                "] = @Original_TimeStampPresentacion) AND ([TimeStampUltimaModificacion] = @Origi"& _ 
                "nal_TimeStampUltimaModificacion) AND ([CSV] = @Original_CSV) AND ([TotalFactura]"& _ 
                " = @Original_TotalFactura) AND ([IVA1_Tipo] = @Original_IVA1_Tipo) AND ([IVA1_Ba"& _ 
                "se] = @Original_IVA1_Base) AND ([IVA1_Cuota] = @Original_IVA1_Cuota) AND ([IVA1_"& _ 
                "TipoRE] = @Original_IVA1_TipoRE) AND ([IVA1_CuotaRE] = @Original_IVA1_CuotaRE) A"& _ 
                "ND ([IVA2_Tipo] = @Original_IVA2_Tipo) AND ([IVA2_Base] = @Original_IVA2_Base) AN"& _ 
                "D ([IVA2_Cuota] = @Original_IVA2_Cuota) AND ([IVA2_TipoRE] = @Original_IVA2_TipoR"& _ 
                "E) AND ([IVA2_CuotaRE] = @Original_IVA2_CuotaRE) AND ([IVA3_Tipo] = @Original_IV"& _ 
                "A3_Tipo) AND ([IVA3_Base] = @Original_IVA3_Base) AND ([IVA3_Cuota] = @Original_IV"& _ 
                "A3_Cuota) AND ([IVA3_TipoRE] = @Original_IVA3_TipoRE) AND ([IVA3_CuotaRE] = @Orig"& _ 
                "inal_IVA3_CuotaRE) AND ([IVA4_Tipo] = @Original_IVA4_Tipo) AND ([IVA4_Base] = @Or"& _ 
                "iginal_IVA4_Base) AND ([IVA4_Cuota] = @Original_IVA4_Cuota) AND ([IVA4_TipoRE] = "& _ 
                "@Original_IVA4_TipoRE) AND ([IVA4_CuotaRE] = @Original_IVA4_CuotaRE) AND ([IVA5_T"& _ 
                "ipo] = @Original_IVA5_Tipo) AND ([IVA5_Base] = @Original_IVA5_Base) AND ([IVA5_Cu"& _ 
                "ota] = @Original_IVA5_Cuota) AND ([IVA5_TipoRE] = @Original_IVA5_TipoRE) AND ([IV"& _ 
                "A5_CuotaRE] = @Original_IVA5_CuotaRE) AND ([ModoPruebas] = @Original_ModoPruebas)"& _ 
                " AND ([NIF_NoCensado] = @Original_NIF_NoCensado) AND ([TipoDocumento_Cliente] = "& _ 
                "@Original_TipoDocumento_Cliente) AND ([CodigoPaisResidencia_Cliente] = @Original"& _ 
                "_CodigoPaisResidencia_Cliente) AND ([PrestacionServicio] = @Original_PrestacionS"& _ 
                "ervicio))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_Factura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_FacturaFinalAsiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_FacturaFinalAsiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaEmision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaEmision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regimen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regimen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContraparteNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContraparteNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContraparteRazon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContraparteRazon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstadoRegistro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstadoRegistro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Modificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modificada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ErrorCodigo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorCodigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ErrorDescripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorDescripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStampPresentacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampPresentacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStampUltimaModificacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampUltimaModificacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CSV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalFactura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "TotalFactura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA1_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA1_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA1_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA1_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA1_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA1_TipoRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA1_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_CuotaRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA2_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA2_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA2_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA2_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA2_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA2_TipoRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA2_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_CuotaRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA3_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA3_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA3_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA3_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA3_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA3_TipoRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA3_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_CuotaRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA4_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA4_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA4_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA4_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA4_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA4_TipoRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA4_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_CuotaRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA5_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA5_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA5_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA5_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA5_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA5_TipoRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA5_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_CuotaRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF_NoCensado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_NoCensado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumento_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrestacionServicio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrestacionServicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[SII_FacturasEmitidas] ([Perfil], [ID_Factura], [Agrupada], [ID_"& _ 
                "FacturaFinalAsiento], [FechaEmision], [TipoDocumento], [Regimen], [Descripcion],"& _ 
                " [ContraparteNIF], [ContraparteRazon], [EstadoRegistro], [Modificada], [ErrorCod"& _ 
                "igo], [ErrorDescripcion], [TimeStampPresentacion], [TimeStampUltimaModificacion]"& _ 
                ", [CSV], [TotalFactura], [IVA1_Tipo], [IVA1_Base], [IVA1_Cuota], [IVA1_TipoRE], ["& _ 
                "IVA1_CuotaRE], [IVA2_Tipo], [IVA2_Base], [IVA2_Cuota], [IVA2_TipoRE], [IVA2_Cuota"& _ 
                "RE], [IVA3_Tipo], [IVA3_Base], [IVA3_Cuota], [IVA3_TipoRE], [IVA3_CuotaRE], [IVA4"& _ 
                "_Tipo], [IVA4_Base], [IVA4_Cuota], [IVA4_TipoRE], [IVA4_CuotaRE], [IVA5_Tipo], [I"& _ 
                "VA5_Base], [IVA5_Cuota], [IVA5_TipoRE], [IVA5_CuotaRE], [ModoPruebas], [NIF_NoCen"& _ 
                "sado], [TipoDocumento_Cliente], [CodigoPaisResidencia_Cliente], [PrestacionServic"& _ 
                "io]) VALUES (@Perfil, @ID_Factura, @Agrupada, @ID_FacturaFinalAsiento, @FechaEmi"& _ 
                "sion, @TipoDocumento, @Regimen, @Descripcion, @ContraparteNIF, @ContraparteRazon"& _ 
                ", @EstadoRegistro, @Modificada, @ErrorCodigo, @ErrorDescripcion, @TimeStampPrese"& _ 
                "ntacion, @TimeStampUltimaModificacion, @CSV, @TotalFactura, @IVA1_Tipo, @IVA1_Ba"& _ 
                "se, @IVA1_Cuota, @IVA1_TipoRE, @IVA1_CuotaRE, @IVA2_Tipo, @IVA2_Base, @IVA2_Cuota"& _ 
                ", @IVA2_TipoRE, @IVA2_CuotaRE, @IVA3_Tipo, @IVA3_Base, @IVA3_Cuota, @IVA3_TipoRE,"& _ 
                " @IVA3_CuotaRE, @IVA4_Tipo, @IVA4_Base, @IVA4_Cuota, @IVA4_TipoRE, @IVA4_CuotaRE"& _ 
                ", @IVA5_Tipo, @IVA5_Base, @IVA5_Cuota, @IVA5_TipoRE, @IVA5_CuotaRE, @ModoPruebas,"& _ 
                " @NIF_NoCensado, @TipoDocumento_Cliente, @CodigoPaisResidencia_Cliente, @Prestaci"& _ 
                "onServicio);"&Global.System.Environment.NewLine &"SELECT Perfil, ID_Factura, Agrupada, ID_FacturaFinalAsiento, FechaEmis"& _ 
                "ion, TipoDocumento, Regimen, Descripcion, ContraparteNIF, ContraparteRazon, Esta"& _ 
                "doRegistro, Modificada, ErrorCodigo, ErrorDescripcion, TimeStampPresentacion, Ti"& _ 
                "meStampUltimaModificacion, CSV, TotalFactura, IVA1_Tipo, IVA1_Base, IVA1_Cuota, I"& _ 
                "VA1_TipoRE, IVA1_CuotaRE, IVA2_Tipo, IVA2_Base, IVA2_Cuota, IVA2_TipoRE, IVA2_Cuo"& _ 
                "taRE, IVA3_Tipo, IVA3_Base, IVA3_Cuota, IVA3_TipoRE, IVA3_CuotaRE, IVA4_Tipo, IVA"& _ 
                "4_Base, IVA4_Cuota, IVA4_TipoRE, IVA4_CuotaRE, IVA5_Tipo, IVA5_Base, IVA5_Cuota, "& _ 
                "IVA5_TipoRE, IVA5_CuotaRE, ModoPruebas, NIF_NoCensado, TipoDocumento_Cliente, Cod"& _ 
                "igoPaisResidencia_Cliente, PrestacionServicio FROM SII_FacturasEmitidas WHERE (Ag"& _ 
                "rupada = @Agrupada) AND (ID_Factura = @ID_Factura) AND (Perfil = @Perfil)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_Factura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agrupada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_FacturaFinalAsiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_FacturaFinalAsiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaEmision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaEmision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regimen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regimen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContraparteNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContraparteNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContraparteRazon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContraparteRazon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstadoRegistro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstadoRegistro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Modificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modificada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ErrorCodigo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorCodigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ErrorDescripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorDescripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStampPresentacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampPresentacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStampUltimaModificacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampUltimaModificacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalFactura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "TotalFactura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA1_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA1_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA1_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA1_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA1_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA1_TipoRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA1_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_CuotaRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA2_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA2_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA2_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA2_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA2_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA2_TipoRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA2_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_CuotaRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA3_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA3_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA3_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA3_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA3_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA3_TipoRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA3_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_CuotaRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA4_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA4_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA4_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA4_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA4_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA4_TipoRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA4_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_CuotaRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA5_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA5_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA5_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA5_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA5_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA5_TipoRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA5_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_CuotaRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF_NoCensado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_NoCensado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumento_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrestacionServicio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrestacionServicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[SII_FacturasEmitidas] SET [Perfil] = @Perfil, [ID_Factura] = @ID_Fa"& _ 
                "ctura, [Agrupada] = @Agrupada, [ID_FacturaFinalAsiento] = @ID_FacturaFinalAsient"& _ 
                "o, [FechaEmision] = @FechaEmision, [TipoDocumento] = @TipoDocumento, [Regimen] ="& _ 
                " @Regimen, [Descripcion] = @Descripcion, [ContraparteNIF] = @ContraparteNIF, [Con"& _ 
                "traparteRazon] = @ContraparteRazon, [EstadoRegistro] = @EstadoRegistro, [Modifica"& _ 
                "da] = @Modificada, [ErrorCodigo] = @ErrorCodigo, [ErrorDescripcion] = @ErrorDesc"& _ 
                "ripcion, [TimeStampPresentacion] = @TimeStampPresentacion, [TimeStampUltimaModif"& _ 
                "icacion] = @TimeStampUltimaModificacion, [CSV] = @CSV, [TotalFactura] = @TotalFa"& _ 
                "ctura, [IVA1_Tipo] = @IVA1_Tipo, [IVA1_Base] = @IVA1_Base, [IVA1_Cuota] = @IVA1_"& _ 
                "Cuota, [IVA1_TipoRE] = @IVA1_TipoRE, [IVA1_CuotaRE] = @IVA1_CuotaRE, [IVA2_Tipo]"& _ 
                " = @IVA2_Tipo, [IVA2_Base] = @IVA2_Base, [IVA2_Cuota] = @IVA2_Cuota, [IVA2_TipoRE"& _ 
                "] = @IVA2_TipoRE, [IVA2_CuotaRE] = @IVA2_CuotaRE, [IVA3_Tipo] = @IVA3_Tipo, [IVA3"& _ 
                "_Base] = @IVA3_Base, [IVA3_Cuota] = @IVA3_Cuota, [IVA3_TipoRE] = @IVA3_TipoRE, [I"& _ 
                "VA3_CuotaRE] = @IVA3_CuotaRE, [IVA4_Tipo] = @IVA4_Tipo, [IVA4_Base] = @IVA4_Base,"& _ 
                " [IVA4_Cuota] = @IVA4_Cuota, [IVA4_TipoRE] = @IVA4_TipoRE, [IVA4_CuotaRE] = @IVA4"& _ 
                "_CuotaRE, [IVA5_Tipo] = @IVA5_Tipo, [IVA5_Base] = @IVA5_Base, [IVA5_Cuota] = @IVA"& _ 
                "5_Cuota, [IVA5_TipoRE] = @IVA5_TipoRE, [IVA5_CuotaRE] = @IVA5_CuotaRE, [ModoPrueb"& _ 
                "as] = @ModoPruebas, [NIF_NoCensado] = @NIF_NoCensado, [TipoDocumento_Cliente] = "& _ 
                "@TipoDocumento_Cliente, [CodigoPaisResidencia_Cliente] = @CodigoPaisResidencia_Cl"& _ 
                "iente, [PrestacionServicio] = @PrestacionServicio WHERE (([Perfil] = @Original_Pe"& _ 
                "rfil) AND ([ID_Factura] = @Original_ID_Factura) AND ([Agrupada] = @Original_Agrupa"& _ 
                "da) AND ([ID_FacturaFinalAsiento] = @Original_ID_FacturaFinalAsiento) AND ([Fecha"& _ 
                "Emision] = @Original_FechaEmision) AND ([TipoDocumento] = @Original_TipoDocumento"& _ 
                ") AND ([Regimen] = @Original_Regimen) AND ([Descripcion] = @Original_Descripcion"& _ 
                ") AND ([ContraparteNIF] = @Original_ContraparteNIF) AND ([ContraparteRazon] = @O"& _ 
                "riginal_ContraparteRazon) AND ([EstadoRegistro] = @Original_EstadoRegistro) AND ("& _ 
                "[Modificada] = @Original_Modificada) AND ([ErrorCodigo] = @Original_ErrorCodigo)"& _ 
                " AND ([ErrorDescripcion] = @Original_ErrorDescripcion) AND ([TimeStampPresentacio"& _ 
                "n] = @Original_TimeStampPresentacion) AND ([TimeStampUltimaModificacion] = @Origi"& _ 
                "nal_TimeStampUltimaModificacion) AND ([CSV] = @Original_CSV) AND ([TotalFactura] "& _ 
                "= @Original_TotalFactura) AND ([IVA1_Tipo] = @Original_IVA1_Tipo) AND ([IVA1_Base"& _ 
                "] = @Original_IVA1_Base) AND ([IVA1_Cuota] = @Original_IVA1_Cuota) AND ([IVA1_Ti"& _ 
                "poRE] = @Original_IVA1_TipoRE) AND ([IVA1_CuotaRE] = @Original_IVA1_CuotaRE) AND "& _ 
                "([IVA2_Tipo] = @Original_IVA2_Tipo) AND ([IVA2_Base] = @Original_IVA2_Base) AND ("& _ 
                "[IVA2_Cuota] = @Original_IVA2_Cuota) AND ([IVA2_TipoRE] = @Original_IVA2_TipoRE) "& _ 
                "AND ([IVA2_CuotaRE] = @Original_IVA2_CuotaRE) AND ([IVA3_Tipo] = @Original_IVA3_T"& _ 
                "ipo) AND ([IVA3_Base] = @Original_IVA3_Base) AND ([IVA3_Cuota] = @Original_IVA3_C"& _ 
                "uota) AND ([IVA3_TipoRE] = @Original_IVA3_TipoRE) AND ([IVA3_CuotaRE] = @Original"& _ 
                "_IVA3_CuotaRE) AND ([IVA4_Tipo] = @Original_IVA4_Tipo) AND ([IVA4_Base] = @Origin"& _ 
                "al_IVA4_Base) AND ([IVA4_Cuota] = @Original_IVA4_Cuota) AND ([IVA4_TipoRE] = @Ori"& _ 
                "ginal_IVA4_TipoRE) AND ([IVA4_CuotaRE] = @Original_IVA4_CuotaRE) AND ([IVA5_Tipo]"& _ 
                " = @Original_IVA5_Tipo) AND ([IVA5_Base] = @Original_IVA5_Base) AND ([IVA5_Cuota"& _ 
                "] = @Original_IVA5_Cuota) AND ([IVA5_TipoRE] = @Original_IVA5_TipoRE) AND ([IVA5_"& _ 
                "CuotaRE] = @Original_IVA5_CuotaRE) AND ([ModoPruebas] = @Original_ModoPruebas) AN"& _ 
                "D ([NIF_NoCensado] = @Original_NIF_NoCensado) AND ([TipoDocumento_Cliente] = @Or"& _ 
                "iginal_TipoDocumento_Cliente) AND ([CodigoPaisResidencia_Cliente] = @Original_Co"& _ 
                "digoPaisResidencia_Cliente) AND ([PrestacionServicio] = @Original_PrestacionServi"& _ 
                "cio));"&Global.System.Environment.NewLine &"SELECT Perfil, ID_Factura, Agrupada, ID_FacturaFinalAsiento, FechaEmision,"& _ 
                " TipoDocumento, Regimen, Descripcion, ContraparteNIF, ContraparteRazon, EstadoReg"& _ 
                "istro, Modificada, ErrorCodigo, ErrorDescripcion, TimeStampPresentacion, TimeStam"& _ 
                "pUltimaModificacion, CSV, TotalFactura, IVA1_Tipo, IVA1_Base, IVA1_Cuota, IVA1_Ti"& _ 
                "poRE, IVA1_CuotaRE, IVA2_Tipo, IVA2_Base, IVA2_Cuota, IVA2_TipoRE, IVA2_CuotaRE, "& _ 
                "IVA3_Tipo, IVA3_Base, IVA3_Cuota, IVA3_TipoRE, IVA3_CuotaRE, IVA4_Tipo, IVA4_Base"& _ 
                ", IVA4_Cuota, IVA4_TipoRE, IVA4_CuotaRE, IVA5_Tipo, IVA5_Base, IVA5_Cuota, IVA5_Ti"& _ 
                "poRE, IVA5_CuotaRE, ModoPruebas, NIF_NoCensado, TipoDocumento_Cliente, CodigoPais"& _ 
                "Residencia_Cliente, PrestacionServicio FROM SII_FacturasEmitidas WHERE (Agrupada "& _ 
                "= @Agrupada) AND (ID_Factura = @ID_Factura) AND (Perfil = @Perfil)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_Factura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Factura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agrupada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_FacturaFinalAsiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_FacturaFinalAsiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaEmision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaEmision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regimen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regimen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContraparteNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContraparteNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContraparteRazon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContraparteRazon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstadoRegistro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstadoRegistro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Modificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modificada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ErrorCodigo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorCodigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ErrorDescripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorDescripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStampPresentacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampPresentacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStampUltimaModificacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampUltimaModificacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalFactura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "TotalFactura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA1_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA1_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA1_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA1_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA1_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA1_TipoRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA1_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_CuotaRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA2_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA2_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA2_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA2_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA2_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA2_TipoRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA2_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_CuotaRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA3_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA3_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA3_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA3_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA3_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA3_TipoRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA3_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_CuotaRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA4_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA4_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA4_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA4_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA4_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA4_TipoRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA4_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_CuotaRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA5_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA5_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA5_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA5_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA5_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA5_TipoRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA5_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_CuotaRE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF_NoCensado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_NoCensado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumento_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrestacionServicio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrestacionServicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_Factura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_Factura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agrupada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Agrupada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID_FacturaFinalAsiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_FacturaFinalAsiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaEmision", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaEmision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regimen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regimen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContraparteNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContraparteNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContraparteRazon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContraparteRazon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstadoRegistro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstadoRegistro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Modificada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modificada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ErrorCodigo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorCodigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ErrorDescripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ErrorDescripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStampPresentacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampPresentacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStampUltimaModificacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampUltimaModificacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CSV", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalFactura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "TotalFactura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA1_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA1_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA1_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA1_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA1_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA1_TipoRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA1_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA1_CuotaRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA2_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA2_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA2_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA2_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA2_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA2_TipoRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA2_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA2_CuotaRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA3_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA3_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA3_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA3_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA3_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA3_TipoRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA3_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA3_CuotaRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA4_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA4_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA4_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA4_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA4_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA4_TipoRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA4_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA4_CuotaRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA5_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA5_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA5_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA5_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA5_TipoRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA5_TipoRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA5_CuotaRE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 2, "IVA5_CuotaRE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF_NoCensado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NIF_NoCensado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumento_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrestacionServicio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrestacionServicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TpvNetConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Perfil, ID_Factura, Agrupada, ID_FacturaFinalAsiento, FechaEmision, TipoD"& _ 
                "ocumento, Regimen, Descripcion, ContraparteNIF, ContraparteRazon, EstadoRegistro"& _ 
                ", Modificada, ErrorCodigo, ErrorDescripcion, TimeStampPresentacion, TimeStampUlt"& _ 
                "imaModificacion, CSV, TotalFactura, IVA1_Tipo, IVA1_Base, IVA1_Cuota, IVA1_TipoR"& _ 
                "E, IVA1_CuotaRE, IVA2_Tipo, IVA2_Base, IVA2_Cuota, IVA2_TipoRE, IVA2_CuotaRE, IV"& _ 
                "A3_Tipo, IVA3_Base, IVA3_Cuota, IVA3_TipoRE, IVA3_CuotaRE, IVA4_Tipo, IVA4_Base, "& _ 
                "IVA4_Cuota, IVA4_TipoRE, IVA4_CuotaRE, IVA5_Tipo, IVA5_Base, IVA5_Cuota, IVA5_Tip"& _ 
                "oRE, IVA5_CuotaRE, ModoPruebas, NIF_NoCensado, TipoDocumento_Cliente, CodigoPais"& _ 
                "Residencia_Cliente, PrestacionServicio FROM dbo.SII_FacturasEmitidas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsSII.SII_FacturasEmitidasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsSII.SII_FacturasEmitidasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsSII.SII_FacturasEmitidasDataTable = New DsSII.SII_FacturasEmitidasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsSII.SII_FacturasEmitidasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsSII) As Integer
            Return Me.Adapter.Update(dataSet, "SII_FacturasEmitidas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Perfil As Decimal, ByVal Original_ID_Factura As String, ByVal Original_Agrupada As Boolean, ByVal Original_ID_FacturaFinalAsiento As String, ByVal Original_FechaEmision As Date, ByVal Original_TipoDocumento As Integer, ByVal Original_Regimen As Integer, ByVal Original_Descripcion As String, ByVal Original_ContraparteNIF As String, ByVal Original_ContraparteRazon As String, ByVal Original_EstadoRegistro As Integer, ByVal Original_Modificada As Boolean, ByVal Original_ErrorCodigo As String, ByVal Original_ErrorDescripcion As String, ByVal Original_TimeStampPresentacion As Date, ByVal Original_TimeStampUltimaModificacion As Date, ByVal Original_CSV As String, ByVal Original_TotalFactura As Decimal, ByVal Original_IVA1_Tipo As Decimal, ByVal Original_IVA1_Base As Decimal, ByVal Original_IVA1_Cuota As Decimal, ByVal Original_IVA1_TipoRE As Decimal, ByVal Original_IVA1_CuotaRE As Decimal, ByVal Original_IVA2_Tipo As Decimal, ByVal Original_IVA2_Base As Decimal, ByVal Original_IVA2_Cuota As Decimal, ByVal Original_IVA2_TipoRE As Decimal, ByVal Original_IVA2_CuotaRE As Decimal, ByVal Original_IVA3_Tipo As Decimal, ByVal Original_IVA3_Base As Decimal, ByVal Original_IVA3_Cuota As Decimal, ByVal Original_IVA3_TipoRE As Decimal, ByVal Original_IVA3_CuotaRE As Decimal, ByVal Original_IVA4_Tipo As Decimal, ByVal Original_IVA4_Base As Decimal, ByVal Original_IVA4_Cuota As Decimal, ByVal Original_IVA4_TipoRE As Decimal, ByVal Original_IVA4_CuotaRE As Decimal, ByVal Original_IVA5_Tipo As Decimal, ByVal Original_IVA5_Base As Decimal, ByVal Original_IVA5_Cuota As Decimal, ByVal Original_IVA5_TipoRE As Decimal, ByVal Original_IVA5_CuotaRE As Decimal, ByVal Original_ModoPruebas As Boolean, ByVal Original_NIF_NoCensado As Boolean, ByVal Original_TipoDocumento_Cliente As Integer, ByVal Original_CodigoPaisResidencia_Cliente As Integer, ByVal Original_PrestacionServicio As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Perfil,Decimal)
            If (Original_ID_Factura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID_Factura")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ID_Factura,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Agrupada,Boolean)
            If (Original_ID_FacturaFinalAsiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID_FacturaFinalAsiento")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ID_FacturaFinalAsiento,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_FechaEmision,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_TipoDocumento,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Regimen,Integer)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Descripcion,String)
            End If
            If (Original_ContraparteNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContraparteNIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ContraparteNIF,String)
            End If
            If (Original_ContraparteRazon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContraparteRazon")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ContraparteRazon,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_EstadoRegistro,Integer)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Modificada,Boolean)
            If (Original_ErrorCodigo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ErrorCodigo")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ErrorCodigo,String)
            End If
            If (Original_ErrorDescripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ErrorDescripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_ErrorDescripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_TimeStampPresentacion,Date)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_TimeStampUltimaModificacion,Date)
            If (Original_CSV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CSV")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_CSV,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_TotalFactura,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_IVA1_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_IVA1_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_IVA1_Cuota,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_IVA1_TipoRE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_IVA1_CuotaRE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_IVA2_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_IVA2_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_IVA2_Cuota,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_IVA2_TipoRE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_IVA2_CuotaRE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_IVA3_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_IVA3_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_IVA3_Cuota,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_IVA3_TipoRE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_IVA3_CuotaRE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_IVA4_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_IVA4_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_IVA4_Cuota,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_IVA4_TipoRE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_IVA4_CuotaRE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_IVA5_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_IVA5_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_IVA5_Cuota,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_IVA5_TipoRE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_IVA5_CuotaRE,Decimal)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_ModoPruebas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_NIF_NoCensado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_TipoDocumento_Cliente,Integer)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_CodigoPaisResidencia_Cliente,Integer)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_PrestacionServicio,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Perfil As Decimal, ByVal ID_Factura As String, ByVal Agrupada As Boolean, ByVal ID_FacturaFinalAsiento As String, ByVal FechaEmision As Date, ByVal TipoDocumento As Integer, ByVal Regimen As Integer, ByVal Descripcion As String, ByVal ContraparteNIF As String, ByVal ContraparteRazon As String, ByVal EstadoRegistro As Integer, ByVal Modificada As Boolean, ByVal ErrorCodigo As String, ByVal ErrorDescripcion As String, ByVal TimeStampPresentacion As Date, ByVal TimeStampUltimaModificacion As Date, ByVal CSV As String, ByVal TotalFactura As Decimal, ByVal IVA1_Tipo As Decimal, ByVal IVA1_Base As Decimal, ByVal IVA1_Cuota As Decimal, ByVal IVA1_TipoRE As Decimal, ByVal IVA1_CuotaRE As Decimal, ByVal IVA2_Tipo As Decimal, ByVal IVA2_Base As Decimal, ByVal IVA2_Cuota As Decimal, ByVal IVA2_TipoRE As Decimal, ByVal IVA2_CuotaRE As Decimal, ByVal IVA3_Tipo As Decimal, ByVal IVA3_Base As Decimal, ByVal IVA3_Cuota As Decimal, ByVal IVA3_TipoRE As Decimal, ByVal IVA3_CuotaRE As Decimal, ByVal IVA4_Tipo As Decimal, ByVal IVA4_Base As Decimal, ByVal IVA4_Cuota As Decimal, ByVal IVA4_TipoRE As Decimal, ByVal IVA4_CuotaRE As Decimal, ByVal IVA5_Tipo As Decimal, ByVal IVA5_Base As Decimal, ByVal IVA5_Cuota As Decimal, ByVal IVA5_TipoRE As Decimal, ByVal IVA5_CuotaRE As Decimal, ByVal ModoPruebas As Boolean, ByVal NIF_NoCensado As Boolean, ByVal TipoDocumento_Cliente As Integer, ByVal CodigoPaisResidencia_Cliente As Integer, ByVal PrestacionServicio As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Perfil,Decimal)
            If (ID_Factura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID_Factura")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ID_Factura,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Agrupada,Boolean)
            If (ID_FacturaFinalAsiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID_FacturaFinalAsiento")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ID_FacturaFinalAsiento,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(FechaEmision,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(TipoDocumento,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Regimen,Integer)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Descripcion,String)
            End If
            If (ContraparteNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContraparteNIF")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ContraparteNIF,String)
            End If
            If (ContraparteRazon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContraparteRazon")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ContraparteRazon,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(EstadoRegistro,Integer)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Modificada,Boolean)
            If (ErrorCodigo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ErrorCodigo")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ErrorCodigo,String)
            End If
            If (ErrorDescripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ErrorDescripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ErrorDescripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(TimeStampPresentacion,Date)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(TimeStampUltimaModificacion,Date)
            If (CSV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CSV")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(CSV,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(TotalFactura,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(IVA1_Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(IVA1_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(IVA1_Cuota,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(IVA1_TipoRE,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(IVA1_CuotaRE,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(IVA2_Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(IVA2_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(IVA2_Cuota,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(IVA2_TipoRE,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(IVA2_CuotaRE,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(IVA3_Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(IVA3_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(IVA3_Cuota,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(IVA3_TipoRE,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(IVA3_CuotaRE,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(IVA4_Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(IVA4_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(IVA4_Cuota,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(IVA4_TipoRE,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(IVA4_CuotaRE,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(IVA5_Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(IVA5_Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(IVA5_Cuota,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(IVA5_TipoRE,Decimal)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(IVA5_CuotaRE,Decimal)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(ModoPruebas,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(NIF_NoCensado,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(TipoDocumento_Cliente,Integer)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(CodigoPaisResidencia_Cliente,Integer)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(PrestacionServicio,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Perfil As Decimal, ByVal ID_Factura As String, ByVal Agrupada As Boolean, ByVal ID_FacturaFinalAsiento As String, ByVal FechaEmision As Date, ByVal TipoDocumento As Integer, ByVal Regimen As Integer, ByVal Descripcion As String, ByVal ContraparteNIF As String, ByVal ContraparteRazon As String, ByVal EstadoRegistro As Integer, ByVal Modificada As Boolean, ByVal ErrorCodigo As String, ByVal ErrorDescripcion As String, ByVal TimeStampPresentacion As Date, ByVal TimeStampUltimaModificacion As Date, ByVal CSV As String, ByVal TotalFactura As Decimal, ByVal IVA1_Tipo As Decimal, ByVal IVA1_Base As Decimal, ByVal IVA1_Cuota As Decimal, ByVal IVA1_TipoRE As Decimal, ByVal IVA1_CuotaRE As Decimal, ByVal IVA2_Tipo As Decimal, ByVal IVA2_Base As Decimal, ByVal IVA2_Cuota As Decimal, ByVal IVA2_TipoRE As Decimal, ByVal IVA2_CuotaRE As Decimal, ByVal IVA3_Tipo As Decimal, ByVal IVA3_Base As Decimal, ByVal IVA3_Cuota As Decimal, ByVal IVA3_TipoRE As Decimal, ByVal IVA3_CuotaRE As Decimal, ByVal IVA4_Tipo As Decimal, ByVal IVA4_Base As Decimal, ByVal IVA4_Cuota As Decimal, ByVal IVA4_TipoRE As Decimal, ByVal IVA4_CuotaRE As Decimal, ByVal IVA5_Tipo As Decimal, ByVal IVA5_Base As Decimal, ByVal IVA5_Cuota As Decimal, ByVal IVA5_TipoRE As Decimal, ByVal IVA5_CuotaRE As Decimal, ByVal ModoPruebas As Boolean, ByVal NIF_NoCensado As Boolean, ByVal TipoDocumento_Cliente As Integer, ByVal CodigoPaisResidencia_Cliente As Integer, ByVal PrestacionServicio As Boolean, ByVal Original_Perfil As Decimal, ByVal Original_ID_Factura As String, ByVal Original_Agrupada As Boolean, ByVal Original_ID_FacturaFinalAsiento As String, ByVal Original_FechaEmision As Date, ByVal Original_TipoDocumento As Integer, ByVal Original_Regimen As Integer, ByVal Original_Descripcion As String, ByVal Original_ContraparteNIF As String, ByVal Original_ContraparteRazon As String, ByVal Original_EstadoRegistro As Integer, ByVal Original_Modificada As Boolean, ByVal Original_ErrorCodigo As String, ByVal Original_ErrorDescripcion As String, ByVal Original_TimeStampPresentacion As Date, ByVal Original_TimeStampUltimaModificacion As Date, ByVal Original_CSV As String, ByVal Original_TotalFactura As Decimal, ByVal Original_IVA1_Tipo As Decimal, ByVal Original_IVA1_Base As Decimal, ByVal Original_IVA1_Cuota As Decimal, ByVal Original_IVA1_TipoRE As Decimal, ByVal Original_IVA1_CuotaRE As Decimal, ByVal Original_IVA2_Tipo As Decimal, ByVal Original_IVA2_Base As Decimal, ByVal Original_IVA2_Cuota As Decimal, ByVal Original_IVA2_TipoRE As Decimal, ByVal Original_IVA2_CuotaRE As Decimal, ByVal Original_IVA3_Tipo As Decimal, ByVal Original_IVA3_Base As Decimal, ByVal Original_IVA3_Cuota As Decimal, ByVal Original_IVA3_TipoRE As Decimal, ByVal Original_IVA3_CuotaRE As Decimal, ByVal Original_IVA4_Tipo As Decimal, ByVal Original_IVA4_Base As Decimal, ByVal Original_IVA4_Cuota As Decimal, ByVal Original_IVA4_TipoRE As Decimal, ByVal Original_IVA4_CuotaRE As Decimal, ByVal Original_IVA5_Tipo As Decimal, ByVal Original_IVA5_Base As Decimal, ByVal Original_IVA5_Cuota As Decimal, ByVal Original_IVA5_TipoRE As Decimal, ByVal Original_IVA5_CuotaRE As Decimal, ByVal Original_ModoPruebas As Boolean, ByVal Original_NIF_NoCensado As Boolean, ByVal Original_TipoDocumento_Cliente As Integer, ByVal Original_CodigoPaisResidencia_Cliente As Integer, ByVal Original_PrestacionServicio As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Perfil,Decimal)
            If (ID_Factura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID_Factura")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ID_Factura,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Agrupada,Boolean)
            If (ID_FacturaFinalAsiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ID_FacturaFinalAsiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ID_FacturaFinalAsiento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FechaEmision,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TipoDocumento,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Regimen,Integer)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Descripcion,String)
            End If
            If (ContraparteNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContraparteNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ContraparteNIF,String)
            End If
            If (ContraparteRazon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContraparteRazon")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ContraparteRazon,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(EstadoRegistro,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Modificada,Boolean)
            If (ErrorCodigo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ErrorCodigo")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ErrorCodigo,String)
            End If
            If (ErrorDescripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ErrorDescripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ErrorDescripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TimeStampPresentacion,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(TimeStampUltimaModificacion,Date)
            If (CSV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CSV")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(CSV,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(TotalFactura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(IVA1_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IVA1_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(IVA1_Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(IVA1_TipoRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(IVA1_CuotaRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(IVA2_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(IVA2_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(IVA2_Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(IVA2_TipoRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(IVA2_CuotaRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(IVA3_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(IVA3_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(IVA3_Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(IVA3_TipoRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(IVA3_CuotaRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(IVA4_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(IVA4_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(IVA4_Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(IVA4_TipoRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(IVA4_CuotaRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(IVA5_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(IVA5_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(IVA5_Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(IVA5_TipoRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(IVA5_CuotaRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(ModoPruebas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(NIF_NoCensado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(TipoDocumento_Cliente,Integer)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(CodigoPaisResidencia_Cliente,Integer)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(PrestacionServicio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Perfil,Decimal)
            If (Original_ID_Factura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID_Factura")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_ID_Factura,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Agrupada,Boolean)
            If (Original_ID_FacturaFinalAsiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ID_FacturaFinalAsiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_ID_FacturaFinalAsiento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_FechaEmision,Date)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_TipoDocumento,Integer)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Regimen,Integer)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Descripcion,String)
            End If
            If (Original_ContraparteNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContraparteNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_ContraparteNIF,String)
            End If
            If (Original_ContraparteRazon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContraparteRazon")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_ContraparteRazon,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_EstadoRegistro,Integer)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Modificada,Boolean)
            If (Original_ErrorCodigo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ErrorCodigo")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_ErrorCodigo,String)
            End If
            If (Original_ErrorDescripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ErrorDescripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_ErrorDescripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_TimeStampPresentacion,Date)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_TimeStampUltimaModificacion,Date)
            If (Original_CSV Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CSV")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_CSV,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_TotalFactura,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_IVA1_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_IVA1_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_IVA1_Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_IVA1_TipoRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_IVA1_CuotaRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_IVA2_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_IVA2_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_IVA2_Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_IVA2_TipoRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_IVA2_CuotaRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_IVA3_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_IVA3_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_IVA3_Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_IVA3_TipoRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_IVA3_CuotaRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_IVA4_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_IVA4_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_IVA4_Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_IVA4_TipoRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_IVA4_CuotaRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_IVA5_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_IVA5_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_IVA5_Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_IVA5_TipoRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_IVA5_CuotaRE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_ModoPruebas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_NIF_NoCensado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_TipoDocumento_Cliente,Integer)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_CodigoPaisResidencia_Cliente,Integer)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_PrestacionServicio,Boolean)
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
        Public Overloads Overridable Function Update(ByVal ID_FacturaFinalAsiento As String, ByVal FechaEmision As Date, ByVal TipoDocumento As Integer, ByVal Regimen As Integer, ByVal Descripcion As String, ByVal ContraparteNIF As String, ByVal ContraparteRazon As String, ByVal EstadoRegistro As Integer, ByVal Modificada As Boolean, ByVal ErrorCodigo As String, ByVal ErrorDescripcion As String, ByVal TimeStampPresentacion As Date, ByVal TimeStampUltimaModificacion As Date, ByVal CSV As String, ByVal TotalFactura As Decimal, ByVal IVA1_Tipo As Decimal, ByVal IVA1_Base As Decimal, ByVal IVA1_Cuota As Decimal, ByVal IVA1_TipoRE As Decimal, ByVal IVA1_CuotaRE As Decimal, ByVal IVA2_Tipo As Decimal, ByVal IVA2_Base As Decimal, ByVal IVA2_Cuota As Decimal, ByVal IVA2_TipoRE As Decimal, ByVal IVA2_CuotaRE As Decimal, ByVal IVA3_Tipo As Decimal, ByVal IVA3_Base As Decimal, ByVal IVA3_Cuota As Decimal, ByVal IVA3_TipoRE As Decimal, ByVal IVA3_CuotaRE As Decimal, ByVal IVA4_Tipo As Decimal, ByVal IVA4_Base As Decimal, ByVal IVA4_Cuota As Decimal, ByVal IVA4_TipoRE As Decimal, ByVal IVA4_CuotaRE As Decimal, ByVal IVA5_Tipo As Decimal, ByVal IVA5_Base As Decimal, ByVal IVA5_Cuota As Decimal, ByVal IVA5_TipoRE As Decimal, ByVal IVA5_CuotaRE As Decimal, ByVal ModoPruebas As Boolean, ByVal NIF_NoCensado As Boolean, ByVal TipoDocumento_Cliente As Integer, ByVal CodigoPaisResidencia_Cliente As Integer, ByVal PrestacionServicio As Boolean, ByVal Original_Perfil As Decimal, ByVal Original_ID_Factura As String, ByVal Original_Agrupada As Boolean, ByVal Original_ID_FacturaFinalAsiento As String, ByVal Original_FechaEmision As Date, ByVal Original_TipoDocumento As Integer, ByVal Original_Regimen As Integer, ByVal Original_Descripcion As String, ByVal Original_ContraparteNIF As String, ByVal Original_ContraparteRazon As String, ByVal Original_EstadoRegistro As Integer, ByVal Original_Modificada As Boolean, ByVal Original_ErrorCodigo As String, ByVal Original_ErrorDescripcion As String, ByVal Original_TimeStampPresentacion As Date, ByVal Original_TimeStampUltimaModificacion As Date, ByVal Original_CSV As String, ByVal Original_TotalFactura As Decimal, ByVal Original_IVA1_Tipo As Decimal, ByVal Original_IVA1_Base As Decimal, ByVal Original_IVA1_Cuota As Decimal, ByVal Original_IVA1_TipoRE As Decimal, ByVal Original_IVA1_CuotaRE As Decimal, ByVal Original_IVA2_Tipo As Decimal, ByVal Original_IVA2_Base As Decimal, ByVal Original_IVA2_Cuota As Decimal, ByVal Original_IVA2_TipoRE As Decimal, ByVal Original_IVA2_CuotaRE As Decimal, ByVal Original_IVA3_Tipo As Decimal, ByVal Original_IVA3_Base As Decimal, ByVal Original_IVA3_Cuota As Decimal, ByVal Original_IVA3_TipoRE As Decimal, ByVal Original_IVA3_CuotaRE As Decimal, ByVal Original_IVA4_Tipo As Decimal, ByVal Original_IVA4_Base As Decimal, ByVal Original_IVA4_Cuota As Decimal, ByVal Original_IVA4_TipoRE As Decimal, ByVal Original_IVA4_CuotaRE As Decimal, ByVal Original_IVA5_Tipo As Decimal, ByVal Original_IVA5_Base As Decimal, ByVal Original_IVA5_Cuota As Decimal, ByVal Original_IVA5_TipoRE As Decimal, ByVal Original_IVA5_CuotaRE As Decimal, ByVal Original_ModoPruebas As Boolean, ByVal Original_NIF_NoCensado As Boolean, ByVal Original_TipoDocumento_Cliente As Integer, ByVal Original_CodigoPaisResidencia_Cliente As Integer, ByVal Original_PrestacionServicio As Boolean) As Integer
            Return Me.Update(Original_Perfil, Original_ID_Factura, Original_Agrupada, ID_FacturaFinalAsiento, FechaEmision, TipoDocumento, Regimen, Descripcion, ContraparteNIF, ContraparteRazon, EstadoRegistro, Modificada, ErrorCodigo, ErrorDescripcion, TimeStampPresentacion, TimeStampUltimaModificacion, CSV, TotalFactura, IVA1_Tipo, IVA1_Base, IVA1_Cuota, IVA1_TipoRE, IVA1_CuotaRE, IVA2_Tipo, IVA2_Base, IVA2_Cuota, IVA2_TipoRE, IVA2_CuotaRE, IVA3_Tipo, IVA3_Base, IVA3_Cuota, IVA3_TipoRE, IVA3_CuotaRE, IVA4_Tipo, IVA4_Base, IVA4_Cuota, IVA4_TipoRE, IVA4_CuotaRE, IVA5_Tipo, IVA5_Base, IVA5_Cuota, IVA5_TipoRE, IVA5_CuotaRE, ModoPruebas, NIF_NoCensado, TipoDocumento_Cliente, CodigoPaisResidencia_Cliente, PrestacionServicio, Original_Perfil, Original_ID_Factura, Original_Agrupada, Original_ID_FacturaFinalAsiento, Original_FechaEmision, Original_TipoDocumento, Original_Regimen, Original_Descripcion, Original_ContraparteNIF, Original_ContraparteRazon, Original_EstadoRegistro, Original_Modificada, Original_ErrorCodigo, Original_ErrorDescripcion, Original_TimeStampPresentacion, Original_TimeStampUltimaModificacion, Original_CSV, Original_TotalFactura, Original_IVA1_Tipo, Original_IVA1_Base, Original_IVA1_Cuota, Original_IVA1_TipoRE, Original_IVA1_CuotaRE, Original_IVA2_Tipo, Original_IVA2_Base, Original_IVA2_Cuota, Original_IVA2_TipoRE, Original_IVA2_CuotaRE, Original_IVA3_Tipo, Original_IVA3_Base, Original_IVA3_Cuota, Original_IVA3_TipoRE, Original_IVA3_CuotaRE, Original_IVA4_Tipo, Original_IVA4_Base, Original_IVA4_Cuota, Original_IVA4_TipoRE, Original_IVA4_CuotaRE, Original_IVA5_Tipo, Original_IVA5_Base, Original_IVA5_Cuota, Original_IVA5_TipoRE, Original_IVA5_CuotaRE, Original_ModoPruebas, Original_NIF_NoCensado, Original_TipoDocumento_Cliente, Original_CodigoPaisResidencia_Cliente, Original_PrestacionServicio)
        End Function
    End Class
    
End Namespace
