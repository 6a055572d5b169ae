Option Strict Off
Option Explicit On

Namespace DsComandasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Comandas_PacksTableAdapter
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
            tableMapping.DataSetTable = "Comandas_Packs"
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Salon_Barra", "Salon_Barra")
            tableMapping.ColumnMappings.Add("Numero_Referencia", "Numero_Referencia")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Linea_Comanda", "Linea_Comanda")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Grupo", "Grupo")
            tableMapping.ColumnMappings.Add("PLU", "PLU")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Suplemento", "Suplemento")
            tableMapping.ColumnMappings.Add("Total_Linea", "Total_Linea")
            tableMapping.ColumnMappings.Add("SumarPrecio", "SumarPrecio")
            tableMapping.ColumnMappings.Add("Uds_Impre_Cocina", "Uds_Impre_Cocina")
            tableMapping.ColumnMappings.Add("Precio_Para_Desglose", "Precio_Para_Desglose")
            tableMapping.ColumnMappings.Add("GUID_Item", "GUID_Item")
            tableMapping.ColumnMappings.Add("Descripcion_Ticket", "Descripcion_Ticket")
            tableMapping.ColumnMappings.Add("Descripcion_Cocina", "Descripcion_Cocina")
            tableMapping.ColumnMappings.Add("Comprobante_Emitido", "Comprobante_Emitido")
            tableMapping.ColumnMappings.Add("Linea_Aparcada", "Linea_Aparcada")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Comandas_Packs] WHERE (([Tipo] = @Original_Tipo) AND ([Salon_B"& _ 
                "arra] = @Original_Salon_Barra) AND ([Numero_Referencia] = @Original_Numero_Refe"& _ 
                "rencia) AND ([Terminal] = @Original_Terminal) AND ([Linea_Comanda] = @Original_"& _ 
                "Linea_Comanda) AND ([Linea] = @Original_Linea) AND ([Grupo] = @Original_Grupo) "& _ 
                "AND ([PLU] = @Original_PLU) AND ([Descripcion] = @Original_Descripcion) AND ([Un"& _ 
                "idades] = @Original_Unidades) AND ([Precio] = @Original_Precio) AND ([Suplement"& _ 
                "o] = @Original_Suplemento) AND ([Total_Linea] = @Original_Total_Linea) AND ([Su"& _ 
                "marPrecio] = @Original_SumarPrecio) AND ([Uds_Impre_Cocina] = @Original_Uds_Imp"& _ 
                "re_Cocina) AND ([Precio_Para_Desglose] = @Original_Precio_Para_Desglose) AND (["& _ 
                "GUID_Item] = @Original_GUID_Item) AND ([Descripcion_Ticket] = @Original_Descrip"& _ 
                "cion_Ticket) AND ([Descripcion_Cocina] = @Original_Descripcion_Cocina) AND ([Com"& _ 
                "probante_Emitido] = @Original_Comprobante_Emitido) AND ([Linea_Aparcada] = @Orig"& _ 
                "inal_Linea_Aparcada))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Barra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Referencia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Comanda", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SumarPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SumarPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Impre_Cocina", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Para_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Para_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Comandas_Packs] ([Tipo], [Salon_Barra], [Numero_Referencia], ["& _ 
                "Terminal], [Linea_Comanda], [Linea], [Grupo], [PLU], [Descripcion], [Unidades],"& _ 
                " [Precio], [Suplemento], [Total_Linea], [SumarPrecio], [Uds_Impre_Cocina], [Prec"& _ 
                "io_Para_Desglose], [GUID_Item], [Descripcion_Ticket], [Descripcion_Cocina], [Com"& _ 
                "probante_Emitido], [Linea_Aparcada]) VALUES (@Tipo, @Salon_Barra, @Numero_Refere"& _ 
                "ncia, @Terminal, @Linea_Comanda, @Linea, @Grupo, @PLU, @Descripcion, @Unidades, "& _ 
                "@Precio, @Suplemento, @Total_Linea, @SumarPrecio, @Uds_Impre_Cocina, @Precio_Pa"& _ 
                "ra_Desglose, @GUID_Item, @Descripcion_Ticket, @Descripcion_Cocina, @Comprobante"& _ 
                "_Emitido, @Linea_Aparcada);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Tipo, Salon_Barra, Numero_Re"& _ 
                "ferencia, Terminal, Linea_Comanda, Linea, Grupo, PLU, Descripcion, Unidades, Pr"& _ 
                "ecio, Suplemento, Total_Linea, SumarPrecio, Uds_Impre_Cocina, Precio_Para_Desgl"& _ 
                "ose, GUID_Item, Descripcion_Ticket, Descripcion_Cocina, Comprobante_Emitido, Lin"& _ 
                "ea_Aparcada FROM Comandas_Packs WHERE (Linea = @Linea) AND (Linea_Comanda = @Lin"& _ 
                "ea_Comanda) AND (Numero_Referencia = @Numero_Referencia) AND (Salon_Barra = @Sal"& _ 
                "on_Barra) AND (Terminal = @Terminal) AND (Tipo = @Tipo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Barra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Referencia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Comanda", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SumarPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SumarPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Impre_Cocina", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Para_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Para_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Comandas_Packs] SET [Tipo] = @Tipo, [Salon_Barra] = @Salon_Barra, ["& _ 
                "Numero_Referencia] = @Numero_Referencia, [Terminal] = @Terminal, [Linea_Coman"& _ 
                "da] = @Linea_Comanda, [Linea] = @Linea, [Grupo] = @Grupo, [PLU] = @PLU, [Descri"& _ 
                "pcion] = @Descripcion, [Unidades] = @Unidades, [Precio] = @Precio, [Suplemento]"& _ 
                " = @Suplemento, [Total_Linea] = @Total_Linea, [SumarPrecio] = @SumarPrecio, [Ud"& _ 
                "s_Impre_Cocina] = @Uds_Impre_Cocina, [Precio_Para_Desglose] = @Precio_Para_Desg"& _ 
                "lose, [GUID_Item] = @GUID_Item, [Descripcion_Ticket] = @Descripcion_Ticket, [Des"& _ 
                "cripcion_Cocina] = @Descripcion_Cocina, [Comprobante_Emitido] = @Comprobante_Emi"& _ 
                "tido, [Linea_Aparcada] = @Linea_Aparcada WHERE (([Tipo] = @Original_Tipo) AND (["& _ 
                "Salon_Barra] = @Original_Salon_Barra) AND ([Numero_Referencia] = @Original_Numer"& _ 
                "o_Referencia) AND ([Terminal] = @Original_Terminal) AND ([Linea_Comanda] = @Orig"& _ 
                "inal_Linea_Comanda) AND ([Linea] = @Original_Linea) AND ([Grupo] = @Original_Gru"& _ 
                "po) AND ([PLU] = @Original_PLU) AND ([Descripcion] = @Original_Descripcion) AND "& _ 
                "([Unidades] = @Original_Unidades) AND ([Precio] = @Original_Precio) AND ([Suplem"& _ 
                "ento] = @Original_Suplemento) AND ([Total_Linea] = @Original_Total_Linea) AND (["& _ 
                "SumarPrecio] = @Original_SumarPrecio) AND ([Uds_Impre_Cocina] = @Original_Uds_Im"& _ 
                "pre_Cocina) AND ([Precio_Para_Desglose] = @Original_Precio_Para_Desglose) AND (["& _ 
                "GUID_Item] = @Original_GUID_Item) AND ([Descripcion_Ticket] = @Original_Descripc"& _ 
                "ion_Ticket) AND ([Descripcion_Cocina] = @Original_Descripcion_Cocina) AND ([Comp"& _ 
                "robante_Emitido] = @Original_Comprobante_Emitido) AND ([Linea_Aparcada] = @Origi"& _ 
                "nal_Linea_Aparcada));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Tipo, Salon_Barra, Numero_Referen"& _ 
                "cia, Terminal, Linea_Comanda, Linea, Grupo, PLU, Descripcion, Unidades, Precio, "& _ 
                "Suplemento, Total_Linea, SumarPrecio, Uds_Impre_Cocina, Precio_Para_Desglose, GU"& _ 
                "ID_Item, Descripcion_Ticket, Descripcion_Cocina, Comprobante_Emitido, Linea_Apar"& _ 
                "cada FROM Comandas_Packs WHERE (Linea = @Linea) AND (Linea_Comanda = @Linea_Coma"& _ 
                "nda) AND (Numero_Referencia = @Numero_Referencia) AND (Salon_Barra = @Salon_Barr"& _ 
                "a) AND (Terminal = @Terminal) AND (Tipo = @Tipo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Barra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Referencia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Comanda", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SumarPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SumarPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Impre_Cocina", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Para_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Para_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Barra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Referencia", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Comanda", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SumarPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SumarPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Impre_Cocina", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Para_Desglose", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Para_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ticket", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comanda, Linea, Grupo"& _ 
                ", PLU, Descripcion, Unidades, Precio, Suplemento, Total_Linea, SumarPrecio, Uds_"& _ 
                "Impre_Cocina, Precio_Para_Desglose, GUID_Item, Descripcion_Ticket, Descripcion_C"& _ 
                "ocina, Comprobante_Emitido, Linea_Aparcada FROM dbo.Comandas_Packs"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsComandas.Comandas_PacksDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsComandas.Comandas_PacksDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsComandas.Comandas_PacksDataTable = New DsComandas.Comandas_PacksDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsComandas.Comandas_PacksDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsComandas) As Integer
            Return Me.Adapter.Update(dataSet, "Comandas_Packs")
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
        Public Overloads Overridable Function Delete(ByVal Original_Tipo As Integer, ByVal Original_Salon_Barra As Decimal, ByVal Original_Numero_Referencia As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Linea_Comanda As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Grupo As Decimal, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Suplemento As Decimal, ByVal Original_Total_Linea As Decimal, ByVal Original_SumarPrecio As Boolean, ByVal Original_Uds_Impre_Cocina As Decimal, ByVal Original_Precio_Para_Desglose As Decimal, ByVal Original_GUID_Item() As Byte, ByVal Original_Descripcion_Ticket As String, ByVal Original_Descripcion_Cocina As String, ByVal Original_Comprobante_Emitido As Boolean, ByVal Original_Linea_Aparcada As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Tipo,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Numero_Referencia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Linea_Comanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Grupo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Suplemento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Total_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_SumarPrecio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Uds_Impre_Cocina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Precio_Para_Desglose,Decimal)
            If (Original_GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Item")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_GUID_Item,Byte())
            End If
            If (Original_Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ticket")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Descripcion_Ticket,String)
            End If
            If (Original_Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Cocina")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Descripcion_Cocina,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Linea_Aparcada,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comanda As Decimal, ByVal Linea As Decimal, ByVal Grupo As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Suplemento As Decimal, ByVal Total_Linea As Decimal, ByVal SumarPrecio As Boolean, ByVal Uds_Impre_Cocina As Decimal, ByVal Precio_Para_Desglose As Decimal, ByVal GUID_Item() As Byte, ByVal Descripcion_Ticket As String, ByVal Descripcion_Cocina As String, ByVal Comprobante_Emitido As Boolean, ByVal Linea_Aparcada As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Tipo,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Numero_Referencia,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Linea_Comanda,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Grupo,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Suplemento,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Total_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(SumarPrecio,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Uds_Impre_Cocina,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Precio_Para_Desglose,Decimal)
            If (GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Item")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(GUID_Item,Byte())
            End If
            If (Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ticket")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Descripcion_Ticket,String)
            End If
            If (Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Cocina")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Descripcion_Cocina,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Linea_Aparcada,Boolean)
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
        Public Overloads Overridable Function Update( _
                    ByVal Tipo As Integer,  _
                    ByVal Salon_Barra As Decimal,  _
                    ByVal Numero_Referencia As Decimal,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Linea_Comanda As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Grupo As Decimal,  _
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Suplemento As Decimal,  _
                    ByVal Total_Linea As Decimal,  _
                    ByVal SumarPrecio As Boolean,  _
                    ByVal Uds_Impre_Cocina As Decimal,  _
                    ByVal Precio_Para_Desglose As Decimal,  _
                    ByVal GUID_Item() As Byte,  _
                    ByVal Descripcion_Ticket As String,  _
                    ByVal Descripcion_Cocina As String,  _
                    ByVal Comprobante_Emitido As Boolean,  _
                    ByVal Linea_Aparcada As Boolean,  _
                    ByVal Original_Tipo As Integer,  _
                    ByVal Original_Salon_Barra As Decimal,  _
                    ByVal Original_Numero_Referencia As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Linea_Comanda As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Grupo As Decimal,  _
                    ByVal Original_PLU As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Unidades As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Suplemento As Decimal,  _
                    ByVal Original_Total_Linea As Decimal,  _
                    ByVal Original_SumarPrecio As Boolean,  _
                    ByVal Original_Uds_Impre_Cocina As Decimal,  _
                    ByVal Original_Precio_Para_Desglose As Decimal,  _
                    ByVal Original_GUID_Item() As Byte,  _
                    ByVal Original_Descripcion_Ticket As String,  _
                    ByVal Original_Descripcion_Cocina As String,  _
                    ByVal Original_Comprobante_Emitido As Boolean,  _
                    ByVal Original_Linea_Aparcada As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Numero_Referencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Linea_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Grupo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Suplemento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Total_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SumarPrecio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Uds_Impre_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Precio_Para_Desglose,Decimal)
            If (GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Item")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(GUID_Item,Byte())
            End If
            If (Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ticket")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Descripcion_Ticket,String)
            End If
            If (Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Cocina")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Descripcion_Cocina,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Linea_Aparcada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Numero_Referencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Linea_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Grupo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Suplemento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Total_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_SumarPrecio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Uds_Impre_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Precio_Para_Desglose,Decimal)
            If (Original_GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Item")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_GUID_Item,Byte())
            End If
            If (Original_Descripcion_Ticket Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ticket")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Descripcion_Ticket,String)
            End If
            If (Original_Descripcion_Cocina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Cocina")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Descripcion_Cocina,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Linea_Aparcada,Boolean)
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
        Public Overloads Overridable Function Update( _
                    ByVal Grupo As Decimal,  _
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Suplemento As Decimal,  _
                    ByVal Total_Linea As Decimal,  _
                    ByVal SumarPrecio As Boolean,  _
                    ByVal Uds_Impre_Cocina As Decimal,  _
                    ByVal Precio_Para_Desglose As Decimal,  _
                    ByVal GUID_Item() As Byte,  _
                    ByVal Descripcion_Ticket As String,  _
                    ByVal Descripcion_Cocina As String,  _
                    ByVal Comprobante_Emitido As Boolean,  _
                    ByVal Linea_Aparcada As Boolean,  _
                    ByVal Original_Tipo As Integer,  _
                    ByVal Original_Salon_Barra As Decimal,  _
                    ByVal Original_Numero_Referencia As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Linea_Comanda As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Grupo As Decimal,  _
                    ByVal Original_PLU As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Unidades As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Suplemento As Decimal,  _
                    ByVal Original_Total_Linea As Decimal,  _
                    ByVal Original_SumarPrecio As Boolean,  _
                    ByVal Original_Uds_Impre_Cocina As Decimal,  _
                    ByVal Original_Precio_Para_Desglose As Decimal,  _
                    ByVal Original_GUID_Item() As Byte,  _
                    ByVal Original_Descripcion_Ticket As String,  _
                    ByVal Original_Descripcion_Cocina As String,  _
                    ByVal Original_Comprobante_Emitido As Boolean,  _
                    ByVal Original_Linea_Aparcada As Boolean) As Integer
            Return Me.Update(Original_Tipo, Original_Salon_Barra, Original_Numero_Referencia, Original_Terminal, Original_Linea_Comanda, Original_Linea, Grupo, PLU, Descripcion, Unidades, Precio, Suplemento, Total_Linea, SumarPrecio, Uds_Impre_Cocina, Precio_Para_Desglose, GUID_Item, Descripcion_Ticket, Descripcion_Cocina, Comprobante_Emitido, Linea_Aparcada, Original_Tipo, Original_Salon_Barra, Original_Numero_Referencia, Original_Terminal, Original_Linea_Comanda, Original_Linea, Original_Grupo, Original_PLU, Original_Descripcion, Original_Unidades, Original_Precio, Original_Suplemento, Original_Total_Linea, Original_SumarPrecio, Original_Uds_Impre_Cocina, Original_Precio_Para_Desglose, Original_GUID_Item, Original_Descripcion_Ticket, Original_Descripcion_Cocina, Original_Comprobante_Emitido, Original_Linea_Aparcada)
        End Function
    End Class
    
End Namespace
