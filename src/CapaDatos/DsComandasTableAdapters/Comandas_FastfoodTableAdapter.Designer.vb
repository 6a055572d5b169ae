Namespace DsComandasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class Comandas_FastfoodTableAdapter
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
            tableMapping.DataSetTable = "Comandas_Fastfood"
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Salon_Barra", "Salon_Barra")
            tableMapping.ColumnMappings.Add("Numero_Referencia", "Numero_Referencia")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Linea_Comanda", "Linea_Comanda")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Mitad", "Mitad")
            tableMapping.ColumnMappings.Add("PLU", "PLU")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Es_fijo", "Es_fijo")
            tableMapping.ColumnMappings.Add("Uds_Impre_Cocina", "Uds_Impre_Cocina")
            tableMapping.ColumnMappings.Add("Precio_Para_Desglose", "Precio_Para_Desglose")
            tableMapping.ColumnMappings.Add("GUID_Item", "GUID_Item")
            tableMapping.ColumnMappings.Add("Comprobante_Emitido", "Comprobante_Emitido")
            tableMapping.ColumnMappings.Add("Linea_Aparcada", "Linea_Aparcada")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Comandas_Fastfood] WHERE (([Tipo] = @Original_Tipo) AND ([Salo"& _ 
                "n_Barra] = @Original_Salon_Barra) AND ([Numero_Referencia] = @Original_Numero_Ref"& _ 
                "erencia) AND ([Terminal] = @Original_Terminal) AND ([Linea_Comanda] = @Original_"& _ 
                "Linea_Comanda) AND ([Linea] = @Original_Linea) AND ([Mitad] = @Original_Mitad) AN"& _ 
                "D ([PLU] = @Original_PLU) AND ([Descripcion] = @Original_Descripcion) AND ([Unida"& _ 
                "des] = @Original_Unidades) AND ([Es_fijo] = @Original_Es_fijo) AND ([Uds_Impre_Co"& _ 
                "cina] = @Original_Uds_Impre_Cocina) AND ([Precio_Para_Desglose] = @Original_Preci"& _ 
                "o_Para_Desglose) AND ([GUID_Item] = @Original_GUID_Item) AND ([Comprobante_Emiti"& _ 
                "do] = @Original_Comprobante_Emitido) AND ([Linea_Aparcada] = @Original_Linea_Apar"& _ 
                "cada))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Referencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mitad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mitad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Es_fijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_fijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Impre_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Para_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Para_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Comandas_Fastfood] ([Tipo], [Salon_Barra], [Numero_Referencia]"& _ 
                ", [Terminal], [Linea_Comanda], [Linea], [Mitad], [PLU], [Descripcion], [Unidades]"& _ 
                ", [Es_fijo], [Uds_Impre_Cocina], [Precio_Para_Desglose], [GUID_Item], [Comprobant"& _ 
                "e_Emitido], [Linea_Aparcada]) VALUES (@Tipo, @Salon_Barra, @Numero_Referencia, @T"& _ 
                "erminal, @Linea_Comanda, @Linea, @Mitad, @PLU, @Descripcion, @Unidades, @Es_fijo,"& _ 
                " @Uds_Impre_Cocina, @Precio_Para_Desglose, @GUID_Item, @Comprobante_Emitido, @Lin"& _ 
                "ea_Aparcada);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT Tipo, Sal"& _ 
                "on_Barra, Numero_Referencia, Terminal, Linea_Comanda, Linea, Mitad, PLU, Descripc"& _ 
                "ion, Unidades, Es_fijo, Uds_Impre_Cocina, Precio_Para_Desglose, GUID_Item, Compro"& _ 
                "bante_Emitido, Linea_Aparcada FROM Comandas_Fastfood WHERE (Linea = @Linea) AND ("& _ 
                "Linea_Comanda = @Linea_Comanda) AND (Mitad = @Mitad) AND (Numero_Referencia = @Nu"& _ 
                "mero_Referencia) AND (Salon_Barra = @Salon_Barra) AND (Terminal = @Terminal) AND "& _ 
                "(Tipo = @Tipo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Referencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mitad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mitad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Es_fijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_fijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Impre_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Para_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Para_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Comandas_Fastfood] SET [Tipo] = @Tipo, [Salon_Barra] = @Salon_Barra,"& _ 
                " [Numero_Referencia] = @Numero_Referencia, [Terminal] = @Terminal, [Linea_Comanda"& _ 
                "] = @Linea_Comanda, [Linea] = @Linea, [Mitad] = @Mitad, [PLU] = @PLU, [Descripcio"& _ 
                "n] = @Descripcion, [Unidades] = @Unidades, [Es_fijo] = @Es_fijo, [Uds_Impre_Cocin"& _ 
                "a] = @Uds_Impre_Cocina, [Precio_Para_Desglose] = @Precio_Para_Desglose, [GUID_Ite"& _ 
                "m] = @GUID_Item, [Comprobante_Emitido] = @Comprobante_Emitido, [Linea_Aparcada] ="& _ 
                " @Linea_Aparcada WHERE (([Tipo] = @Original_Tipo) AND ([Salon_Barra] = @Original_S"& _ 
                "alon_Barra) AND ([Numero_Referencia] = @Original_Numero_Referencia) AND ([Termina"& _ 
                "l] = @Original_Terminal) AND ([Linea_Comanda] = @Original_Linea_Comanda) AND ([Li"& _ 
                "nea] = @Original_Linea) AND ([Mitad] = @Original_Mitad) AND ([PLU] = @Original_PL"& _ 
                "U) AND ([Descripcion] = @Original_Descripcion) AND ([Unidades] = @Original_Unidad"& _ 
                "es) AND ([Es_fijo] = @Original_Es_fijo) AND ([Uds_Impre_Cocina] = @Original_Uds_I"& _ 
                "mpre_Cocina) AND ([Precio_Para_Desglose] = @Original_Precio_Para_Desglose) AND (["& _ 
                "GUID_Item] = @Original_GUID_Item) AND ([Comprobante_Emitido] = @Original_Comproba"& _ 
                "nte_Emitido) AND ([Linea_Aparcada] = @Original_Linea_Aparcada));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SEL"& _ 
                "ECT Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comanda, Linea, Mitad, "& _ 
                "PLU, Descripcion, Unidades, Es_fijo, Uds_Impre_Cocina, Precio_Para_Desglose, GUID"& _ 
                "_Item, Comprobante_Emitido, Linea_Aparcada FROM Comandas_Fastfood WHERE (Linea = "& _ 
                "@Linea) AND (Linea_Comanda = @Linea_Comanda) AND (Mitad = @Mitad) AND (Numero_Ref"& _ 
                "erencia = @Numero_Referencia) AND (Salon_Barra = @Salon_Barra) AND (Terminal = @T"& _ 
                "erminal) AND (Tipo = @Tipo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Referencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mitad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mitad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Es_fijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_fijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Impre_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Para_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Para_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Referencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mitad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mitad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Es_fijo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Es_fijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Impre_Cocina", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Impre_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Para_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Para_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Aparcada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Linea_Aparcada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Tipo, Salon_Barra, Numero_Referencia, Terminal, Linea_Comanda, Linea, Mita"& _ 
                "d, PLU, Descripcion, Unidades, Es_fijo, Uds_Impre_Cocina, Precio_Para_Desglose, G"& _ 
                "UID_Item, Comprobante_Emitido, Linea_Aparcada FROM dbo.Comandas_Fastfood"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsComandas.Comandas_FastfoodDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsComandas.Comandas_FastfoodDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsComandas.Comandas_FastfoodDataTable = New DsComandas.Comandas_FastfoodDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsComandas.Comandas_FastfoodDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsComandas) As Integer
            Return Me.Adapter.Update(dataSet, "Comandas_Fastfood")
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
        Public Overloads Overridable Function Delete(ByVal Original_Tipo As Integer, ByVal Original_Salon_Barra As Decimal, ByVal Original_Numero_Referencia As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Linea_Comanda As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Mitad As Decimal, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Es_fijo As Boolean, ByVal Original_Uds_Impre_Cocina As Decimal, ByVal Original_Precio_Para_Desglose As Decimal, ByVal Original_GUID_Item() As Byte, ByVal Original_Comprobante_Emitido As Boolean, ByVal Original_Linea_Aparcada As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Tipo,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Numero_Referencia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Linea_Comanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Mitad,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Es_fijo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Uds_Impre_Cocina,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Precio_Para_Desglose,Decimal)
            If (Original_GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Item")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_GUID_Item,Byte())
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Linea_Aparcada,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comanda As Decimal, ByVal Linea As Decimal, ByVal Mitad As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Es_fijo As Boolean, ByVal Uds_Impre_Cocina As Decimal, ByVal Precio_Para_Desglose As Decimal, ByVal GUID_Item() As Byte, ByVal Comprobante_Emitido As Boolean, ByVal Linea_Aparcada As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Tipo,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Numero_Referencia,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Linea_Comanda,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Mitad,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Es_fijo,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Uds_Impre_Cocina,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Precio_Para_Desglose,Decimal)
            If (GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Item")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(GUID_Item,Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Linea_Aparcada,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Tipo As Integer, ByVal Salon_Barra As Decimal, ByVal Numero_Referencia As Decimal, ByVal Terminal As Decimal, ByVal Linea_Comanda As Decimal, ByVal Linea As Decimal, ByVal Mitad As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Es_fijo As Boolean, ByVal Uds_Impre_Cocina As Decimal, ByVal Precio_Para_Desglose As Decimal, ByVal GUID_Item() As Byte, ByVal Comprobante_Emitido As Boolean, ByVal Linea_Aparcada As Boolean, ByVal Original_Tipo As Integer, ByVal Original_Salon_Barra As Decimal, ByVal Original_Numero_Referencia As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Linea_Comanda As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Mitad As Decimal, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Es_fijo As Boolean, ByVal Original_Uds_Impre_Cocina As Decimal, ByVal Original_Precio_Para_Desglose As Decimal, ByVal Original_GUID_Item() As Byte, ByVal Original_Comprobante_Emitido As Boolean, ByVal Original_Linea_Aparcada As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Numero_Referencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Linea_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Mitad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Es_fijo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Uds_Impre_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Precio_Para_Desglose,Decimal)
            If (GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Item")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(GUID_Item,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Linea_Aparcada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Numero_Referencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Linea_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Mitad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Es_fijo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Uds_Impre_Cocina,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Precio_Para_Desglose,Decimal)
            If (Original_GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Item")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_GUID_Item,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Linea_Aparcada,Boolean)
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
        Public Overloads Overridable Function Update(ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Es_fijo As Boolean, ByVal Uds_Impre_Cocina As Decimal, ByVal Precio_Para_Desglose As Decimal, ByVal GUID_Item() As Byte, ByVal Comprobante_Emitido As Boolean, ByVal Linea_Aparcada As Boolean, ByVal Original_Tipo As Integer, ByVal Original_Salon_Barra As Decimal, ByVal Original_Numero_Referencia As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Linea_Comanda As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Mitad As Decimal, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Es_fijo As Boolean, ByVal Original_Uds_Impre_Cocina As Decimal, ByVal Original_Precio_Para_Desglose As Decimal, ByVal Original_GUID_Item() As Byte, ByVal Original_Comprobante_Emitido As Boolean, ByVal Original_Linea_Aparcada As Boolean) As Integer
            Return Me.Update(Original_Tipo, Original_Salon_Barra, Original_Numero_Referencia, Original_Terminal, Original_Linea_Comanda, Original_Linea, Original_Mitad, PLU, Descripcion, Unidades, Es_fijo, Uds_Impre_Cocina, Precio_Para_Desglose, GUID_Item, Comprobante_Emitido, Linea_Aparcada, Original_Tipo, Original_Salon_Barra, Original_Numero_Referencia, Original_Terminal, Original_Linea_Comanda, Original_Linea, Original_Mitad, Original_PLU, Original_Descripcion, Original_Unidades, Original_Es_fijo, Original_Uds_Impre_Cocina, Original_Precio_Para_Desglose, Original_GUID_Item, Original_Comprobante_Emitido, Original_Linea_Aparcada)
        End Function
    End Class
    
End Namespace
