Namespace DsConfigHandyTabletTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_HandyTabletTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Config_HandyTablet"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("IP_Handy1", "IP_Handy1")
            tableMapping.ColumnMappings.Add("IP_Handy2", "IP_Handy2")
            tableMapping.ColumnMappings.Add("IP_Handy3", "IP_Handy3")
            tableMapping.ColumnMappings.Add("IP_Handy4", "IP_Handy4")
            tableMapping.ColumnMappings.Add("IP_Handy5", "IP_Handy5")
            tableMapping.ColumnMappings.Add("IP_Handy6", "IP_Handy6")
            tableMapping.ColumnMappings.Add("IP_Handy7", "IP_Handy7")
            tableMapping.ColumnMappings.Add("IP_Handy8", "IP_Handy8")
            tableMapping.ColumnMappings.Add("IP_Handy9", "IP_Handy9")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio1", "Camarero_Obligatorio1")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio2", "Camarero_Obligatorio2")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio3", "Camarero_Obligatorio3")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio4", "Camarero_Obligatorio4")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio5", "Camarero_Obligatorio5")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio6", "Camarero_Obligatorio6")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio7", "Camarero_Obligatorio7")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio8", "Camarero_Obligatorio8")
            tableMapping.ColumnMappings.Add("Camarero_Obligatorio9", "Camarero_Obligatorio9")
            tableMapping.ColumnMappings.Add("Activar_Modo_Demo", "Activar_Modo_Demo")
            tableMapping.ColumnMappings.Add("G1_Grupo_Activo", "G1_Grupo_Activo")
            tableMapping.ColumnMappings.Add("G1_Num_Perfil_DepArt", "G1_Num_Perfil_DepArt")
            tableMapping.ColumnMappings.Add("G1_Ticket_Barra", "G1_Ticket_Barra")
            tableMapping.ColumnMappings.Add("G1_Impresora_TicBarra", "G1_Impresora_TicBarra")
            tableMapping.ColumnMappings.Add("G1_Diseno_TicBarra", "G1_Diseno_TicBarra")
            tableMapping.ColumnMappings.Add("G1_Impresora_Comprobante_TicBarra", "G1_Impresora_Comprobante_TicBarra")
            tableMapping.ColumnMappings.Add("G1_Diseno_Comprobante_TicBarra", "G1_Diseno_Comprobante_TicBarra")
            tableMapping.ColumnMappings.Add("G1_Ticket_Mesa", "G1_Ticket_Mesa")
            tableMapping.ColumnMappings.Add("G1_Impresora_TicMesa", "G1_Impresora_TicMesa")
            tableMapping.ColumnMappings.Add("G1_Diseno_TicMesa", "G1_Diseno_TicMesa")
            tableMapping.ColumnMappings.Add("G1_Impresora_Comprobante_TicMesa", "G1_Impresora_Comprobante_TicMesa")
            tableMapping.ColumnMappings.Add("G1_Diseno_Comprobante_TicMesa", "G1_Diseno_Comprobante_TicMesa")
            tableMapping.ColumnMappings.Add("G1_Salon1", "G1_Salon1")
            tableMapping.ColumnMappings.Add("G1_Salon2", "G1_Salon2")
            tableMapping.ColumnMappings.Add("G1_Salon3", "G1_Salon3")
            tableMapping.ColumnMappings.Add("G1_Salon4", "G1_Salon4")
            tableMapping.ColumnMappings.Add("G1_Salon5", "G1_Salon5")
            tableMapping.ColumnMappings.Add("G1_Peticion_Comensales", "G1_Peticion_Comensales")
            tableMapping.ColumnMappings.Add("G1_Aplicar_Hora_Feliz", "G1_Aplicar_Hora_Feliz")
            tableMapping.ColumnMappings.Add("G1_Edicion_Aut_Menu", "G1_Edicion_Aut_Menu")
            tableMapping.ColumnMappings.Add("G1_Edicion_Aut_FastFood", "G1_Edicion_Aut_FastFood")
            tableMapping.ColumnMappings.Add("G1_Peticion_Cambio", "G1_Peticion_Cambio")
            tableMapping.ColumnMappings.Add("G1_Pago_Directo", "G1_Pago_Directo")
            tableMapping.ColumnMappings.Add("G1_Obligatorio_EntrarComensales", "G1_Obligatorio_EntrarComensales")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_HandyTablet] WHERE (([Terminal] = @Original_Terminal) AND ([D"& _ 
                "escripcion] = @Original_Descripcion) AND ([IP_Handy1] = @Original_IP_Handy1) AND"& _ 
                " ([IP_Handy2] = @Original_IP_Handy2) AND ([IP_Handy3] = @Original_IP_Handy3) AND "& _ 
                "([IP_Handy4] = @Original_IP_Handy4) AND ([IP_Handy5] = @Original_IP_Handy5) AND ("& _ 
                "[IP_Handy6] = @Original_IP_Handy6) AND ([IP_Handy7] = @Original_IP_Handy7) AND (["& _ 
                "IP_Handy8] = @Original_IP_Handy8) AND ([IP_Handy9] = @Original_IP_Handy9) AND (["& _ 
                "Camarero_Obligatorio1] = @Original_Camarero_Obligatorio1) AND ([Camarero_Obligato"& _ 
                "rio2] = @Original_Camarero_Obligatorio2) AND ([Camarero_Obligatorio3] = @Original"& _ 
                "_Camarero_Obligatorio3) AND ([Camarero_Obligatorio4] = @Original_Camarero_Obligat"& _ 
                "orio4) AND ([Camarero_Obligatorio5] = @Original_Camarero_Obligatorio5) AND ([Cama"& _ 
                "rero_Obligatorio6] = @Original_Camarero_Obligatorio6) AND ([Camarero_Obligatorio7"& _ 
                "] = @Original_Camarero_Obligatorio7) AND ([Camarero_Obligatorio8] = @Original_Cam"& _ 
                "arero_Obligatorio8) AND ([Camarero_Obligatorio9] = @Original_Camarero_Obligatorio"& _ 
                "9) AND ([Activar_Modo_Demo] = @Original_Activar_Modo_Demo) AND ([G1_Grupo_Activo"& _ 
                "] = @Original_G1_Grupo_Activo) AND ([G1_Num_Perfil_DepArt] = @Original_G1_Num_Per"& _ 
                "fil_DepArt) AND ([G1_Ticket_Barra] = @Original_G1_Ticket_Barra) AND ([G1_Impresor"& _ 
                "a_TicBarra] = @Original_G1_Impresora_TicBarra) AND ([G1_Diseno_TicBarra] = @Origi"& _ 
                "nal_G1_Diseno_TicBarra) AND ([G1_Impresora_Comprobante_TicBarra] = @Original_G1_I"& _ 
                "mpresora_Comprobante_TicBarra) AND ([G1_Diseno_Comprobante_TicBarra] = @Original_"& _ 
                "G1_Diseno_Comprobante_TicBarra) AND ([G1_Ticket_Mesa] = @Original_G1_Ticket_Mesa)"& _ 
                " AND ([G1_Impresora_TicMesa] = @Original_G1_Impresora_TicMesa) AND ([G1_Diseno_Ti"& _ 
                "cMesa] = @Original_G1_Diseno_TicMesa) AND ([G1_Impresora_Comprobante_TicMesa] = @"& _ 
                "Original_G1_Impresora_Comprobante_TicMesa) AND ([G1_Diseno_Comprobante_TicMesa] ="& _ 
                " @Original_G1_Diseno_Comprobante_TicMesa) AND ([G1_Salon1] = @Original_G1_Salon1)"& _ 
                " AND ([G1_Salon2] = @Original_G1_Salon2) AND ([G1_Salon3] = @Original_G1_Salon3) "& _ 
                "AND ([G1_Salon4] = @Original_G1_Salon4) AND ([G1_Salon5] = @Original_G1_Salon5) A"& _ 
                "ND ([G1_Peticion_Comensales] = @Original_G1_Peticion_Comensales) AND ([G1_Aplicar"& _ 
                "_Hora_Feliz] = @Original_G1_Aplicar_Hora_Feliz) AND ([G1_Edicion_Aut_Menu] = @Ori"& _ 
                "ginal_G1_Edicion_Aut_Menu) AND ([G1_Edicion_Aut_FastFood] = @Original_G1_Edicion"& _ 
                "_Aut_FastFood) AND ([G1_Peticion_Cambio] = @Original_G1_Peticion_Cambio) AND ([G1"& _ 
                "_Pago_Directo] = @Original_G1_Pago_Directo) AND ([G1_Obligatorio_EntrarComensales"& _ 
                "] = @Original_G1_Obligatorio_EntrarComensales))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Grupo_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "G1_Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_HandyTablet] ([Terminal], [Descripcion], [IP_Handy1], [IP_Hand"& _ 
                "y2], [IP_Handy3], [IP_Handy4], [IP_Handy5], [IP_Handy6], [IP_Handy7], [IP_Handy8"& _ 
                "], [IP_Handy9], [Camarero_Obligatorio1], [Camarero_Obligatorio2], [Camarero_Obli"& _ 
                "gatorio3], [Camarero_Obligatorio4], [Camarero_Obligatorio5], [Camarero_Obligator"& _ 
                "io6], [Camarero_Obligatorio7], [Camarero_Obligatorio8], [Camarero_Obligatorio9],"& _ 
                " [Activar_Modo_Demo], [G1_Grupo_Activo], [G1_Num_Perfil_DepArt], [G1_Ticket_Barra"& _ 
                "], [G1_Impresora_TicBarra], [G1_Diseno_TicBarra], [G1_Impresora_Comprobante_TicBa"& _ 
                "rra], [G1_Diseno_Comprobante_TicBarra], [G1_Ticket_Mesa], [G1_Impresora_TicMesa]"& _ 
                ", [G1_Diseno_TicMesa], [G1_Impresora_Comprobante_TicMesa], [G1_Diseno_Comprobante"& _ 
                "_TicMesa], [G1_Salon1], [G1_Salon2], [G1_Salon3], [G1_Salon4], [G1_Salon5], [G1_P"& _ 
                "eticion_Comensales], [G1_Aplicar_Hora_Feliz], [G1_Edicion_Aut_Menu], [G1_Edicion_"& _ 
                "Aut_FastFood], [G1_Peticion_Cambio], [G1_Pago_Directo], [G1_Obligatorio_EntrarCo"& _ 
                "mensales]) VALUES (@Terminal, @Descripcion, @IP_Handy1, @IP_Handy2, @IP_Handy3, "& _ 
                "@IP_Handy4, @IP_Handy5, @IP_Handy6, @IP_Handy7, @IP_Handy8, @IP_Handy9, @Camarero"& _ 
                "_Obligatorio1, @Camarero_Obligatorio2, @Camarero_Obligatorio3, @Camarero_Obligat"& _ 
                "orio4, @Camarero_Obligatorio5, @Camarero_Obligatorio6, @Camarero_Obligatorio7, @C"& _ 
                "amarero_Obligatorio8, @Camarero_Obligatorio9, @Activar_Modo_Demo, @G1_Grupo_Activ"& _ 
                "o, @G1_Num_Perfil_DepArt, @G1_Ticket_Barra, @G1_Impresora_TicBarra, @G1_Diseno_Ti"& _ 
                "cBarra, @G1_Impresora_Comprobante_TicBarra, @G1_Diseno_Comprobante_TicBarra, @G1_"& _ 
                "Ticket_Mesa, @G1_Impresora_TicMesa, @G1_Diseno_TicMesa, @G1_Impresora_Comprobante"& _ 
                "_TicMesa, @G1_Diseno_Comprobante_TicMesa, @G1_Salon1, @G1_Salon2, @G1_Salon3, @G1"& _ 
                "_Salon4, @G1_Salon5, @G1_Peticion_Comensales, @G1_Aplicar_Hora_Feliz, @G1_Edicion"& _ 
                "_Aut_Menu, @G1_Edicion_Aut_FastFood, @G1_Peticion_Cambio, @G1_Pago_Directo, @G1_O"& _ 
                "bligatorio_EntrarComensales);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Descripcion, IP_Handy1, IP_Handy2,"& _ 
                " IP_Handy3, IP_Handy4, IP_Handy5, IP_Handy6, IP_Handy7, IP_Handy8, IP_Handy9, Cam"& _ 
                "arero_Obligatorio1, Camarero_Obligatorio2, Camarero_Obligatorio3, Camarero_Oblig"& _ 
                "atorio4, Camarero_Obligatorio5, Camarero_Obligatorio6, Camarero_Obligatorio7, Cam"& _ 
                "arero_Obligatorio8, Camarero_Obligatorio9, Activar_Modo_Demo, G1_Grupo_Activo, G1"& _ 
                "_Num_Perfil_DepArt, G1_Ticket_Barra, G1_Impresora_TicBarra, G1_Diseno_TicBarra, G"& _ 
                "1_Impresora_Comprobante_TicBarra, G1_Diseno_Comprobante_TicBarra, G1_Ticket_Mesa,"& _ 
                " G1_Impresora_TicMesa, G1_Diseno_TicMesa, G1_Impresora_Comprobante_TicMesa, G1_Di"& _ 
                "seno_Comprobante_TicMesa, G1_Salon1, G1_Salon2, G1_Salon3, G1_Salon4, G1_Salon5, "& _ 
                "G1_Peticion_Comensales, G1_Aplicar_Hora_Feliz, G1_Edicion_Aut_Menu, G1_Edicion_Au"& _ 
                "t_FastFood, G1_Peticion_Cambio, G1_Pago_Directo, G1_Obligatorio_EntrarComensales "& _ 
                "FROM Config_HandyTablet WHERE (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Grupo_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "G1_Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_HandyTablet] SET [Terminal] = @Terminal, [Descripcion] = @Descripc"& _ 
                "ion, [IP_Handy1] = @IP_Handy1, [IP_Handy2] = @IP_Handy2, [IP_Handy3] = @IP_Handy3"& _ 
                ", [IP_Handy4] = @IP_Handy4, [IP_Handy5] = @IP_Handy5, [IP_Handy6] = @IP_Handy6, ["& _ 
                "IP_Handy7] = @IP_Handy7, [IP_Handy8] = @IP_Handy8, [IP_Handy9] = @IP_Handy9, [Cam"& _ 
                "arero_Obligatorio1] = @Camarero_Obligatorio1, [Camarero_Obligatorio2] = @Camarer"& _ 
                "o_Obligatorio2, [Camarero_Obligatorio3] = @Camarero_Obligatorio3, [Camarero_Oblig"& _ 
                "atorio4] = @Camarero_Obligatorio4, [Camarero_Obligatorio5] = @Camarero_Obligatori"& _ 
                "o5, [Camarero_Obligatorio6] = @Camarero_Obligatorio6, [Camarero_Obligatorio7] = @"& _ 
                "Camarero_Obligatorio7, [Camarero_Obligatorio8] = @Camarero_Obligatorio8, [Camarer"& _ 
                "o_Obligatorio9] = @Camarero_Obligatorio9, [Activar_Modo_Demo] = @Activar_Modo_De"& _ 
                "mo, [G1_Grupo_Activo] = @G1_Grupo_Activo, [G1_Num_Perfil_DepArt] = @G1_Num_Perfil"& _ 
                "_DepArt, [G1_Ticket_Barra] = @G1_Ticket_Barra, [G1_Impresora_TicBarra] = @G1_Impr"& _ 
                "esora_TicBarra, [G1_Diseno_TicBarra] = @G1_Diseno_TicBarra, [G1_Impresora_Comprob"& _ 
                "ante_TicBarra] = @G1_Impresora_Comprobante_TicBarra, [G1_Diseno_Comprobante_TicBa"& _ 
                "rra] = @G1_Diseno_Comprobante_TicBarra, [G1_Ticket_Mesa] = @G1_Ticket_Mesa, [G1_I"& _ 
                "mpresora_TicMesa] = @G1_Impresora_TicMesa, [G1_Diseno_TicMesa] = @G1_Diseno_TicMe"& _ 
                "sa, [G1_Impresora_Comprobante_TicMesa] = @G1_Impresora_Comprobante_TicMesa, [G1_D"& _ 
                "iseno_Comprobante_TicMesa] = @G1_Diseno_Comprobante_TicMesa, [G1_Salon1] = @G1_Sa"& _ 
                "lon1, [G1_Salon2] = @G1_Salon2, [G1_Salon3] = @G1_Salon3, [G1_Salon4] = @G1_Salon"& _ 
                "4, [G1_Salon5] = @G1_Salon5, [G1_Peticion_Comensales] = @G1_Peticion_Comensales, "& _ 
                "[G1_Aplicar_Hora_Feliz] = @G1_Aplicar_Hora_Feliz, [G1_Edicion_Aut_Menu] = @G1_Edi"& _ 
                "cion_Aut_Menu, [G1_Edicion_Aut_FastFood] = @G1_Edicion_Aut_FastFood, [G1_Peticion"& _ 
                "_Cambio] = @G1_Peticion_Cambio, [G1_Pago_Directo] = @G1_Pago_Directo, [G1_Obligat"& _ 
                "orio_EntrarComensales] = @G1_Obligatorio_EntrarComensales WHERE (([Terminal] = @O"& _ 
                "riginal_Terminal) AND ([Descripcion] = @Original_Descripcion) AND ([IP_Handy1] ="& _ 
                " @Original_IP_Handy1) AND ([IP_Handy2] = @Original_IP_Handy2) AND ([IP_Handy3] ="& _ 
                " @Original_IP_Handy3) AND ([IP_Handy4] = @Original_IP_Handy4) AND ([IP_Handy5] ="& _ 
                " @Original_IP_Handy5) AND ([IP_Handy6] = @Original_IP_Handy6) AND ([IP_Handy7] ="& _ 
                " @Original_IP_Handy7) AND ([IP_Handy8] = @Original_IP_Handy8) AND ([IP_Handy9] ="& _ 
                " @Original_IP_Handy9) AND ([Camarero_Obligatorio1] = @Original_Camarero_Obligato"& _ 
                "rio1) AND ([Camarero_Obligatorio2] = @Original_Camarero_Obligatorio2) AND ([Cama"& _ 
                "rero_Obligatorio3] = @Original_Camarero_Obligatorio3) AND ([Camarero_Obligatorio"& _ 
                "4] = @Original_Camarero_Obligatorio4) AND ([Camarero_Obligatorio5] = @Original_C"& _ 
                "amarero_Obligatorio5) AND ([Camarero_Obligatorio6] = @Original_Camarero_Obligator"& _ 
                "io6) AND ([Camarero_Obligatorio7] = @Original_Camarero_Obligatorio7) AND ([Camare"& _ 
                "ro_Obligatorio8] = @Original_Camarero_Obligatorio8) AND ([Camarero_Obligatorio9] "& _ 
                "= @Original_Camarero_Obligatorio9) AND ([Activar_Modo_Demo] = @Original_Activar_M"& _ 
                "odo_Demo) AND ([G1_Grupo_Activo] = @Original_G1_Grupo_Activo) AND ([G1_Num_Perfi"& _ 
                "l_DepArt] = @Original_G1_Num_Perfil_DepArt) AND ([G1_Ticket_Barra] = @Original_G1"& _ 
                "_Ticket_Barra) AND ([G1_Impresora_TicBarra] = @Original_G1_Impresora_TicBarra) AN"& _ 
                "D ([G1_Diseno_TicBarra] = @Original_G1_Diseno_TicBarra) AND ([G1_Impresora_Compro"& _ 
                "bante_TicBarra] = @Original_G1_Impresora_Comprobante_TicBarra) AND ([G1_Diseno_Co"& _ 
                "mprobante_TicBarra] = @Original_G1_Diseno_Comprobante_TicBarra) AND ([G1_Ticket_M"& _ 
                "esa] = @Original_G1_Ticket_Mesa) AND ([G1_Impresora_TicMesa] = @Original_G1_Impre"& _ 
                "sora_TicMesa) AND ([G1_Diseno_TicMesa] = @Original_G1_Diseno_TicMesa) AND ([G1_Im"& _ 
                "presora_Comprobante_TicMesa] = @Original_G1_Impresora_Comprobante_TicMesa) AND (["& _ 
                "G1_Diseno_Comprobante_TicMesa] = @Original_G1_Diseno_Comprobante_TicMesa) AND ([G"& _ 
                "1_Salon1] = @Original_G1_Salon1) AND ([G1_Salon2] = @Original_G1_Salon2) AND ([G1"& _ 
                "_Salon3] = @Original_G1_Salon3) AND ([G1_Salon4] = @Original_G1_Salon4) AND ([G1_"& _ 
                "Salon5] = @Original_G1_Salon5) AND ([G1_Peticion_Comensales] = @Original_G1_Petic"& _ 
                "ion_Comensales) AND ([G1_Aplicar_Hora_Feliz] = @Original_G1_Aplicar_Hora_Feliz) A"& _ 
                "ND ([G1_Edicion_Aut_Menu] = @Original_G1_Edicion_Aut_Menu) AND ([G1_Edicion_Aut_F"& _ 
                "astFood] = @Original_G1_Edicion_Aut_FastFood) AND ([G1_Peticion_Cambio] = @Origin"& _ 
                "al_G1_Peticion_Cambio) AND ([G1_Pago_Directo] = @Original_G1_Pago_Directo) AND (["& _ 
                "G1_Obligatorio_EntrarComensales] = @Original_G1_Obligatorio_EntrarComensales));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT T"& _ 
                "erminal, Descripcion, IP_Handy1, IP_Handy2, IP_Handy3, IP_Handy4, IP_Handy5, IP_"& _ 
                "Handy6, IP_Handy7, IP_Handy8, IP_Handy9, Camarero_Obligatorio1, Camarero_Obligat"& _ 
                "orio2, Camarero_Obligatorio3, Camarero_Obligatorio4, Camarero_Obligatorio5, Cama"& _ 
                "rero_Obligatorio6, Camarero_Obligatorio7, Camarero_Obligatorio8, Camarero_Obligat"& _ 
                "orio9, Activar_Modo_Demo, G1_Grupo_Activo, G1_Num_Perfil_DepArt, G1_Ticket_Barra,"& _ 
                " G1_Impresora_TicBarra, G1_Diseno_TicBarra, G1_Impresora_Comprobante_TicBarra, G1"& _ 
                "_Diseno_Comprobante_TicBarra, G1_Ticket_Mesa, G1_Impresora_TicMesa, G1_Diseno_Ti"& _ 
                "cMesa, G1_Impresora_Comprobante_TicMesa, G1_Diseno_Comprobante_TicMesa, G1_Salon1"& _ 
                ", G1_Salon2, G1_Salon3, G1_Salon4, G1_Salon5, G1_Peticion_Comensales, G1_Aplicar_"& _ 
                "Hora_Feliz, G1_Edicion_Aut_Menu, G1_Edicion_Aut_FastFood, G1_Peticion_Cambio, G1_"& _ 
                "Pago_Directo, G1_Obligatorio_EntrarComensales FROM Config_HandyTablet WHERE (Term"& _ 
                "inal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Grupo_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "G1_Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G1_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Grupo_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Grupo_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Num_Perfil_DepArt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Num_Perfil_DepArt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Ticket_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_Comprobante_TicBarra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_Comprobante_TicBarra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicBarra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Ticket_Mesa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Ticket_Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Impresora_Comprobante_TicMesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "G1_Impresora_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Diseno_Comprobante_TicMesa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Diseno_Comprobante_TicMesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Salon5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "G1_Salon5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Peticion_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Aplicar_Hora_Feliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Aplicar_Hora_Feliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Edicion_Aut_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Edicion_Aut_FastFood", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Edicion_Aut_FastFood", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Peticion_Cambio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "G1_Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_G1_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "G1_Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Descripcion, IP_Handy1, IP_Handy2, IP_Handy3, IP_Handy4,"& _ 
                " IP_Handy5, IP_Handy6, IP_Handy7, IP_Handy8, IP_Handy9, Camarero_Obligatorio1, C"& _ 
                "amarero_Obligatorio2, Camarero_Obligatorio3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Camarero_Obligatorio4, Camarero_Obligatorio5, Camarero_Obligatorio6, Camarero_Obl"& _ 
                "igatorio7, Camarero_Obligatorio8, Camarero_Obligatorio9, Activar_Modo_Demo, G1_Gr"& _ 
                "upo_Activo, G1_Num_Perfil_DepArt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "G1_Ticket_Barra, G1_Impresora_TicBarra, G1_Diseno_TicBarra, G1_Impresora_Comproba"& _ 
                "nte_TicBarra, G1_Diseno_Comprobante_TicBarra, G1_Ticket_Mesa, G1_Impresora_TicMes"& _ 
                "a, G1_Diseno_TicMesa, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "G1_Impresora_Comprobante_TicMesa, G1_Diseno_Comprobante_TicMesa, G1_Salon1, G1_Sa"& _ 
                "lon2, G1_Salon3, G1_Salon4, G1_Salon5, G1_Peticion_Comensales, G1_Aplicar_Hora_Fe"& _ 
                "liz, G1_Edicion_Aut_Menu, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "G1_Edicion_Aut_FastFood, G1_Peticion_Cambio, G1_Pago_Directo, G1_Obligatorio_Entr"& _ 
                "arComensales"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_HandyTablet"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigHandyTablet.Config_HandyTabletDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigHandyTablet.Config_HandyTabletDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigHandyTablet.Config_HandyTabletDataTable = New DsConfigHandyTablet.Config_HandyTabletDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigHandyTablet.Config_HandyTabletDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigHandyTablet) As Integer
            Return Me.Adapter.Update(dataSet, "Config_HandyTablet")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_IP_Handy1 As String,  _
                    ByVal Original_IP_Handy2 As String,  _
                    ByVal Original_IP_Handy3 As String,  _
                    ByVal Original_IP_Handy4 As String,  _
                    ByVal Original_IP_Handy5 As String,  _
                    ByVal Original_IP_Handy6 As String,  _
                    ByVal Original_IP_Handy7 As String,  _
                    ByVal Original_IP_Handy8 As String,  _
                    ByVal Original_IP_Handy9 As String,  _
                    ByVal Original_Camarero_Obligatorio1 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio2 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio3 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio4 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio5 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio6 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio7 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio8 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio9 As Decimal,  _
                    ByVal Original_Activar_Modo_Demo As Boolean,  _
                    ByVal Original_G1_Grupo_Activo As Boolean,  _
                    ByVal Original_G1_Num_Perfil_DepArt As Decimal,  _
                    ByVal Original_G1_Ticket_Barra As Boolean,  _
                    ByVal Original_G1_Impresora_TicBarra As Decimal,  _
                    ByVal Original_G1_Diseno_TicBarra As String,  _
                    ByVal Original_G1_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal Original_G1_Diseno_Comprobante_TicBarra As String,  _
                    ByVal Original_G1_Ticket_Mesa As Boolean,  _
                    ByVal Original_G1_Impresora_TicMesa As Decimal,  _
                    ByVal Original_G1_Diseno_TicMesa As String,  _
                    ByVal Original_G1_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal Original_G1_Diseno_Comprobante_TicMesa As String,  _
                    ByVal Original_G1_Salon1 As Decimal,  _
                    ByVal Original_G1_Salon2 As Decimal,  _
                    ByVal Original_G1_Salon3 As Decimal,  _
                    ByVal Original_G1_Salon4 As Decimal,  _
                    ByVal Original_G1_Salon5 As Decimal,  _
                    ByVal Original_G1_Peticion_Comensales As Boolean,  _
                    ByVal Original_G1_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal Original_G1_Edicion_Aut_Menu As Boolean,  _
                    ByVal Original_G1_Edicion_Aut_FastFood As Boolean,  _
                    ByVal Original_G1_Peticion_Cambio As Boolean,  _
                    ByVal Original_G1_Pago_Directo As Decimal,  _
                    ByVal Original_G1_Obligatorio_EntrarComensales As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            If (Original_IP_Handy1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy1")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IP_Handy1,String)
            End If
            If (Original_IP_Handy2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy2")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_IP_Handy2,String)
            End If
            If (Original_IP_Handy3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy3")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_IP_Handy3,String)
            End If
            If (Original_IP_Handy4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy4")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_IP_Handy4,String)
            End If
            If (Original_IP_Handy5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy5")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_IP_Handy5,String)
            End If
            If (Original_IP_Handy6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy6")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_IP_Handy6,String)
            End If
            If (Original_IP_Handy7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy7")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_IP_Handy7,String)
            End If
            If (Original_IP_Handy8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy8")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_IP_Handy8,String)
            End If
            If (Original_IP_Handy9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy9")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_IP_Handy9,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Camarero_Obligatorio1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Camarero_Obligatorio2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Camarero_Obligatorio3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Camarero_Obligatorio4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Camarero_Obligatorio5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Camarero_Obligatorio6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Camarero_Obligatorio7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Camarero_Obligatorio8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Camarero_Obligatorio9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Activar_Modo_Demo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_G1_Grupo_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_G1_Num_Perfil_DepArt,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_G1_Ticket_Barra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_G1_Impresora_TicBarra,Decimal)
            If (Original_G1_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_TicBarra")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_G1_Diseno_TicBarra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_G1_Impresora_Comprobante_TicBarra,Decimal)
            If (Original_G1_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_G1_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_G1_Ticket_Mesa,Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_G1_Impresora_TicMesa,Decimal)
            If (Original_G1_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_TicMesa")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_G1_Diseno_TicMesa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_G1_Impresora_Comprobante_TicMesa,Decimal)
            If (Original_G1_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_G1_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_G1_Salon1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_G1_Salon2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_G1_Salon3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_G1_Salon4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_G1_Salon5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_G1_Peticion_Comensales,Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_G1_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_G1_Edicion_Aut_Menu,Boolean)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_G1_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_G1_Peticion_Cambio,Boolean)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_G1_Pago_Directo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_G1_Obligatorio_EntrarComensales,Boolean)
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
        Public Overloads Overridable Function Insert( _
                    ByVal Terminal As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal IP_Handy1 As String,  _
                    ByVal IP_Handy2 As String,  _
                    ByVal IP_Handy3 As String,  _
                    ByVal IP_Handy4 As String,  _
                    ByVal IP_Handy5 As String,  _
                    ByVal IP_Handy6 As String,  _
                    ByVal IP_Handy7 As String,  _
                    ByVal IP_Handy8 As String,  _
                    ByVal IP_Handy9 As String,  _
                    ByVal Camarero_Obligatorio1 As Decimal,  _
                    ByVal Camarero_Obligatorio2 As Decimal,  _
                    ByVal Camarero_Obligatorio3 As Decimal,  _
                    ByVal Camarero_Obligatorio4 As Decimal,  _
                    ByVal Camarero_Obligatorio5 As Decimal,  _
                    ByVal Camarero_Obligatorio6 As Decimal,  _
                    ByVal Camarero_Obligatorio7 As Decimal,  _
                    ByVal Camarero_Obligatorio8 As Decimal,  _
                    ByVal Camarero_Obligatorio9 As Decimal,  _
                    ByVal Activar_Modo_Demo As Boolean,  _
                    ByVal G1_Grupo_Activo As Boolean,  _
                    ByVal G1_Num_Perfil_DepArt As Decimal,  _
                    ByVal G1_Ticket_Barra As Boolean,  _
                    ByVal G1_Impresora_TicBarra As Decimal,  _
                    ByVal G1_Diseno_TicBarra As String,  _
                    ByVal G1_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal G1_Diseno_Comprobante_TicBarra As String,  _
                    ByVal G1_Ticket_Mesa As Boolean,  _
                    ByVal G1_Impresora_TicMesa As Decimal,  _
                    ByVal G1_Diseno_TicMesa As String,  _
                    ByVal G1_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal G1_Diseno_Comprobante_TicMesa As String,  _
                    ByVal G1_Salon1 As Decimal,  _
                    ByVal G1_Salon2 As Decimal,  _
                    ByVal G1_Salon3 As Decimal,  _
                    ByVal G1_Salon4 As Decimal,  _
                    ByVal G1_Salon5 As Decimal,  _
                    ByVal G1_Peticion_Comensales As Boolean,  _
                    ByVal G1_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal G1_Edicion_Aut_Menu As Boolean,  _
                    ByVal G1_Edicion_Aut_FastFood As Boolean,  _
                    ByVal G1_Peticion_Cambio As Boolean,  _
                    ByVal G1_Pago_Directo As Decimal,  _
                    ByVal G1_Obligatorio_EntrarComensales As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (IP_Handy1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy1")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(IP_Handy1,String)
            End If
            If (IP_Handy2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy2")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(IP_Handy2,String)
            End If
            If (IP_Handy3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy3")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(IP_Handy3,String)
            End If
            If (IP_Handy4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy4")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(IP_Handy4,String)
            End If
            If (IP_Handy5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy5")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(IP_Handy5,String)
            End If
            If (IP_Handy6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy6")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(IP_Handy6,String)
            End If
            If (IP_Handy7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy7")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IP_Handy7,String)
            End If
            If (IP_Handy8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy8")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(IP_Handy8,String)
            End If
            If (IP_Handy9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy9")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(IP_Handy9,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Camarero_Obligatorio1,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Camarero_Obligatorio2,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Camarero_Obligatorio3,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Camarero_Obligatorio4,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Camarero_Obligatorio5,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Camarero_Obligatorio6,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Camarero_Obligatorio7,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Camarero_Obligatorio8,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Camarero_Obligatorio9,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Activar_Modo_Demo,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(G1_Grupo_Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(G1_Num_Perfil_DepArt,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(G1_Ticket_Barra,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(G1_Impresora_TicBarra,Decimal)
            If (G1_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_TicBarra")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(G1_Diseno_TicBarra,String)
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(G1_Impresora_Comprobante_TicBarra,Decimal)
            If (G1_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(G1_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(G1_Ticket_Mesa,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(G1_Impresora_TicMesa,Decimal)
            If (G1_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_TicMesa")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(G1_Diseno_TicMesa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(G1_Impresora_Comprobante_TicMesa,Decimal)
            If (G1_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(G1_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(G1_Salon1,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(G1_Salon2,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(G1_Salon3,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(G1_Salon4,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(G1_Salon5,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(G1_Peticion_Comensales,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(G1_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(G1_Edicion_Aut_Menu,Boolean)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(G1_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(G1_Peticion_Cambio,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(G1_Pago_Directo,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(G1_Obligatorio_EntrarComensales,Boolean)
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
                    ByVal Terminal As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal IP_Handy1 As String,  _
                    ByVal IP_Handy2 As String,  _
                    ByVal IP_Handy3 As String,  _
                    ByVal IP_Handy4 As String,  _
                    ByVal IP_Handy5 As String,  _
                    ByVal IP_Handy6 As String,  _
                    ByVal IP_Handy7 As String,  _
                    ByVal IP_Handy8 As String,  _
                    ByVal IP_Handy9 As String,  _
                    ByVal Camarero_Obligatorio1 As Decimal,  _
                    ByVal Camarero_Obligatorio2 As Decimal,  _
                    ByVal Camarero_Obligatorio3 As Decimal,  _
                    ByVal Camarero_Obligatorio4 As Decimal,  _
                    ByVal Camarero_Obligatorio5 As Decimal,  _
                    ByVal Camarero_Obligatorio6 As Decimal,  _
                    ByVal Camarero_Obligatorio7 As Decimal,  _
                    ByVal Camarero_Obligatorio8 As Decimal,  _
                    ByVal Camarero_Obligatorio9 As Decimal,  _
                    ByVal Activar_Modo_Demo As Boolean,  _
                    ByVal G1_Grupo_Activo As Boolean,  _
                    ByVal G1_Num_Perfil_DepArt As Decimal,  _
                    ByVal G1_Ticket_Barra As Boolean,  _
                    ByVal G1_Impresora_TicBarra As Decimal,  _
                    ByVal G1_Diseno_TicBarra As String,  _
                    ByVal G1_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal G1_Diseno_Comprobante_TicBarra As String,  _
                    ByVal G1_Ticket_Mesa As Boolean,  _
                    ByVal G1_Impresora_TicMesa As Decimal,  _
                    ByVal G1_Diseno_TicMesa As String,  _
                    ByVal G1_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal G1_Diseno_Comprobante_TicMesa As String,  _
                    ByVal G1_Salon1 As Decimal,  _
                    ByVal G1_Salon2 As Decimal,  _
                    ByVal G1_Salon3 As Decimal,  _
                    ByVal G1_Salon4 As Decimal,  _
                    ByVal G1_Salon5 As Decimal,  _
                    ByVal G1_Peticion_Comensales As Boolean,  _
                    ByVal G1_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal G1_Edicion_Aut_Menu As Boolean,  _
                    ByVal G1_Edicion_Aut_FastFood As Boolean,  _
                    ByVal G1_Peticion_Cambio As Boolean,  _
                    ByVal G1_Pago_Directo As Decimal,  _
                    ByVal G1_Obligatorio_EntrarComensales As Boolean,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_IP_Handy1 As String,  _
                    ByVal Original_IP_Handy2 As String,  _
                    ByVal Original_IP_Handy3 As String,  _
                    ByVal Original_IP_Handy4 As String,  _
                    ByVal Original_IP_Handy5 As String,  _
                    ByVal Original_IP_Handy6 As String,  _
                    ByVal Original_IP_Handy7 As String,  _
                    ByVal Original_IP_Handy8 As String,  _
                    ByVal Original_IP_Handy9 As String,  _
                    ByVal Original_Camarero_Obligatorio1 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio2 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio3 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio4 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio5 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio6 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio7 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio8 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio9 As Decimal,  _
                    ByVal Original_Activar_Modo_Demo As Boolean,  _
                    ByVal Original_G1_Grupo_Activo As Boolean,  _
                    ByVal Original_G1_Num_Perfil_DepArt As Decimal,  _
                    ByVal Original_G1_Ticket_Barra As Boolean,  _
                    ByVal Original_G1_Impresora_TicBarra As Decimal,  _
                    ByVal Original_G1_Diseno_TicBarra As String,  _
                    ByVal Original_G1_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal Original_G1_Diseno_Comprobante_TicBarra As String,  _
                    ByVal Original_G1_Ticket_Mesa As Boolean,  _
                    ByVal Original_G1_Impresora_TicMesa As Decimal,  _
                    ByVal Original_G1_Diseno_TicMesa As String,  _
                    ByVal Original_G1_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal Original_G1_Diseno_Comprobante_TicMesa As String,  _
                    ByVal Original_G1_Salon1 As Decimal,  _
                    ByVal Original_G1_Salon2 As Decimal,  _
                    ByVal Original_G1_Salon3 As Decimal,  _
                    ByVal Original_G1_Salon4 As Decimal,  _
                    ByVal Original_G1_Salon5 As Decimal,  _
                    ByVal Original_G1_Peticion_Comensales As Boolean,  _
                    ByVal Original_G1_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal Original_G1_Edicion_Aut_Menu As Boolean,  _
                    ByVal Original_G1_Edicion_Aut_FastFood As Boolean,  _
                    ByVal Original_G1_Peticion_Cambio As Boolean,  _
                    ByVal Original_G1_Pago_Directo As Decimal,  _
                    ByVal Original_G1_Obligatorio_EntrarComensales As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (IP_Handy1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy1")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(IP_Handy1,String)
            End If
            If (IP_Handy2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy2")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(IP_Handy2,String)
            End If
            If (IP_Handy3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy3")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(IP_Handy3,String)
            End If
            If (IP_Handy4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy4")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IP_Handy4,String)
            End If
            If (IP_Handy5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy5")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IP_Handy5,String)
            End If
            If (IP_Handy6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy6")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(IP_Handy6,String)
            End If
            If (IP_Handy7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy7")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IP_Handy7,String)
            End If
            If (IP_Handy8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy8")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IP_Handy8,String)
            End If
            If (IP_Handy9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy9")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(IP_Handy9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Camarero_Obligatorio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Camarero_Obligatorio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Camarero_Obligatorio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Camarero_Obligatorio4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Camarero_Obligatorio5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Camarero_Obligatorio6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Camarero_Obligatorio7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Camarero_Obligatorio8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Camarero_Obligatorio9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Activar_Modo_Demo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(G1_Grupo_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(G1_Num_Perfil_DepArt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(G1_Ticket_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(G1_Impresora_TicBarra,Decimal)
            If (G1_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(G1_Diseno_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(G1_Impresora_Comprobante_TicBarra,Decimal)
            If (G1_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(G1_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(G1_Ticket_Mesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(G1_Impresora_TicMesa,Decimal)
            If (G1_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(G1_Diseno_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(G1_Impresora_Comprobante_TicMesa,Decimal)
            If (G1_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("G1_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(G1_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(G1_Salon1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(G1_Salon2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(G1_Salon3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(G1_Salon4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(G1_Salon5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(G1_Peticion_Comensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(G1_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(G1_Edicion_Aut_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(G1_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(G1_Peticion_Cambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(G1_Pago_Directo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(G1_Obligatorio_EntrarComensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Descripcion,String)
            End If
            If (Original_IP_Handy1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy1")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_IP_Handy1,String)
            End If
            If (Original_IP_Handy2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy2")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_IP_Handy2,String)
            End If
            If (Original_IP_Handy3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy3")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_IP_Handy3,String)
            End If
            If (Original_IP_Handy4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy4")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_IP_Handy4,String)
            End If
            If (Original_IP_Handy5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy5")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_IP_Handy5,String)
            End If
            If (Original_IP_Handy6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy6")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_IP_Handy6,String)
            End If
            If (Original_IP_Handy7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy7")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_IP_Handy7,String)
            End If
            If (Original_IP_Handy8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy8")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_IP_Handy8,String)
            End If
            If (Original_IP_Handy9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy9")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_IP_Handy9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Camarero_Obligatorio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Camarero_Obligatorio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Camarero_Obligatorio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Camarero_Obligatorio4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Camarero_Obligatorio5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Camarero_Obligatorio6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Camarero_Obligatorio7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Camarero_Obligatorio8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Camarero_Obligatorio9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Activar_Modo_Demo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_G1_Grupo_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_G1_Num_Perfil_DepArt,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_G1_Ticket_Barra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_G1_Impresora_TicBarra,Decimal)
            If (Original_G1_Diseno_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_G1_Diseno_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_G1_Impresora_Comprobante_TicBarra,Decimal)
            If (Original_G1_Diseno_Comprobante_TicBarra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_Comprobante_TicBarra")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_G1_Diseno_Comprobante_TicBarra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_G1_Ticket_Mesa,Boolean)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_G1_Impresora_TicMesa,Decimal)
            If (Original_G1_Diseno_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_G1_Diseno_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_G1_Impresora_Comprobante_TicMesa,Decimal)
            If (Original_G1_Diseno_Comprobante_TicMesa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_G1_Diseno_Comprobante_TicMesa")
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_G1_Diseno_Comprobante_TicMesa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_G1_Salon1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_G1_Salon2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_G1_Salon3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_G1_Salon4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_G1_Salon5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_G1_Peticion_Comensales,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_G1_Aplicar_Hora_Feliz,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_G1_Edicion_Aut_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_G1_Edicion_Aut_FastFood,Boolean)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_G1_Peticion_Cambio,Boolean)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_G1_Pago_Directo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_G1_Obligatorio_EntrarComensales,Boolean)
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
                    ByVal Descripcion As String,  _
                    ByVal IP_Handy1 As String,  _
                    ByVal IP_Handy2 As String,  _
                    ByVal IP_Handy3 As String,  _
                    ByVal IP_Handy4 As String,  _
                    ByVal IP_Handy5 As String,  _
                    ByVal IP_Handy6 As String,  _
                    ByVal IP_Handy7 As String,  _
                    ByVal IP_Handy8 As String,  _
                    ByVal IP_Handy9 As String,  _
                    ByVal Camarero_Obligatorio1 As Decimal,  _
                    ByVal Camarero_Obligatorio2 As Decimal,  _
                    ByVal Camarero_Obligatorio3 As Decimal,  _
                    ByVal Camarero_Obligatorio4 As Decimal,  _
                    ByVal Camarero_Obligatorio5 As Decimal,  _
                    ByVal Camarero_Obligatorio6 As Decimal,  _
                    ByVal Camarero_Obligatorio7 As Decimal,  _
                    ByVal Camarero_Obligatorio8 As Decimal,  _
                    ByVal Camarero_Obligatorio9 As Decimal,  _
                    ByVal Activar_Modo_Demo As Boolean,  _
                    ByVal G1_Grupo_Activo As Boolean,  _
                    ByVal G1_Num_Perfil_DepArt As Decimal,  _
                    ByVal G1_Ticket_Barra As Boolean,  _
                    ByVal G1_Impresora_TicBarra As Decimal,  _
                    ByVal G1_Diseno_TicBarra As String,  _
                    ByVal G1_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal G1_Diseno_Comprobante_TicBarra As String,  _
                    ByVal G1_Ticket_Mesa As Boolean,  _
                    ByVal G1_Impresora_TicMesa As Decimal,  _
                    ByVal G1_Diseno_TicMesa As String,  _
                    ByVal G1_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal G1_Diseno_Comprobante_TicMesa As String,  _
                    ByVal G1_Salon1 As Decimal,  _
                    ByVal G1_Salon2 As Decimal,  _
                    ByVal G1_Salon3 As Decimal,  _
                    ByVal G1_Salon4 As Decimal,  _
                    ByVal G1_Salon5 As Decimal,  _
                    ByVal G1_Peticion_Comensales As Boolean,  _
                    ByVal G1_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal G1_Edicion_Aut_Menu As Boolean,  _
                    ByVal G1_Edicion_Aut_FastFood As Boolean,  _
                    ByVal G1_Peticion_Cambio As Boolean,  _
                    ByVal G1_Pago_Directo As Decimal,  _
                    ByVal G1_Obligatorio_EntrarComensales As Boolean,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_IP_Handy1 As String,  _
                    ByVal Original_IP_Handy2 As String,  _
                    ByVal Original_IP_Handy3 As String,  _
                    ByVal Original_IP_Handy4 As String,  _
                    ByVal Original_IP_Handy5 As String,  _
                    ByVal Original_IP_Handy6 As String,  _
                    ByVal Original_IP_Handy7 As String,  _
                    ByVal Original_IP_Handy8 As String,  _
                    ByVal Original_IP_Handy9 As String,  _
                    ByVal Original_Camarero_Obligatorio1 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio2 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio3 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio4 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio5 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio6 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio7 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio8 As Decimal,  _
                    ByVal Original_Camarero_Obligatorio9 As Decimal,  _
                    ByVal Original_Activar_Modo_Demo As Boolean,  _
                    ByVal Original_G1_Grupo_Activo As Boolean,  _
                    ByVal Original_G1_Num_Perfil_DepArt As Decimal,  _
                    ByVal Original_G1_Ticket_Barra As Boolean,  _
                    ByVal Original_G1_Impresora_TicBarra As Decimal,  _
                    ByVal Original_G1_Diseno_TicBarra As String,  _
                    ByVal Original_G1_Impresora_Comprobante_TicBarra As Decimal,  _
                    ByVal Original_G1_Diseno_Comprobante_TicBarra As String,  _
                    ByVal Original_G1_Ticket_Mesa As Boolean,  _
                    ByVal Original_G1_Impresora_TicMesa As Decimal,  _
                    ByVal Original_G1_Diseno_TicMesa As String,  _
                    ByVal Original_G1_Impresora_Comprobante_TicMesa As Decimal,  _
                    ByVal Original_G1_Diseno_Comprobante_TicMesa As String,  _
                    ByVal Original_G1_Salon1 As Decimal,  _
                    ByVal Original_G1_Salon2 As Decimal,  _
                    ByVal Original_G1_Salon3 As Decimal,  _
                    ByVal Original_G1_Salon4 As Decimal,  _
                    ByVal Original_G1_Salon5 As Decimal,  _
                    ByVal Original_G1_Peticion_Comensales As Boolean,  _
                    ByVal Original_G1_Aplicar_Hora_Feliz As Boolean,  _
                    ByVal Original_G1_Edicion_Aut_Menu As Boolean,  _
                    ByVal Original_G1_Edicion_Aut_FastFood As Boolean,  _
                    ByVal Original_G1_Peticion_Cambio As Boolean,  _
                    ByVal Original_G1_Pago_Directo As Decimal,  _
                    ByVal Original_G1_Obligatorio_EntrarComensales As Boolean) As Integer
            Return Me.Update(Original_Terminal, Descripcion, IP_Handy1, IP_Handy2, IP_Handy3, IP_Handy4, IP_Handy5, IP_Handy6, IP_Handy7, IP_Handy8, IP_Handy9, Camarero_Obligatorio1, Camarero_Obligatorio2, Camarero_Obligatorio3, Camarero_Obligatorio4, Camarero_Obligatorio5, Camarero_Obligatorio6, Camarero_Obligatorio7, Camarero_Obligatorio8, Camarero_Obligatorio9, Activar_Modo_Demo, G1_Grupo_Activo, G1_Num_Perfil_DepArt, G1_Ticket_Barra, G1_Impresora_TicBarra, G1_Diseno_TicBarra, G1_Impresora_Comprobante_TicBarra, G1_Diseno_Comprobante_TicBarra, G1_Ticket_Mesa, G1_Impresora_TicMesa, G1_Diseno_TicMesa, G1_Impresora_Comprobante_TicMesa, G1_Diseno_Comprobante_TicMesa, G1_Salon1, G1_Salon2, G1_Salon3, G1_Salon4, G1_Salon5, G1_Peticion_Comensales, G1_Aplicar_Hora_Feliz, G1_Edicion_Aut_Menu, G1_Edicion_Aut_FastFood, G1_Peticion_Cambio, G1_Pago_Directo, G1_Obligatorio_EntrarComensales, Original_Terminal, Original_Descripcion, Original_IP_Handy1, Original_IP_Handy2, Original_IP_Handy3, Original_IP_Handy4, Original_IP_Handy5, Original_IP_Handy6, Original_IP_Handy7, Original_IP_Handy8, Original_IP_Handy9, Original_Camarero_Obligatorio1, Original_Camarero_Obligatorio2, Original_Camarero_Obligatorio3, Original_Camarero_Obligatorio4, Original_Camarero_Obligatorio5, Original_Camarero_Obligatorio6, Original_Camarero_Obligatorio7, Original_Camarero_Obligatorio8, Original_Camarero_Obligatorio9, Original_Activar_Modo_Demo, Original_G1_Grupo_Activo, Original_G1_Num_Perfil_DepArt, Original_G1_Ticket_Barra, Original_G1_Impresora_TicBarra, Original_G1_Diseno_TicBarra, Original_G1_Impresora_Comprobante_TicBarra, Original_G1_Diseno_Comprobante_TicBarra, Original_G1_Ticket_Mesa, Original_G1_Impresora_TicMesa, Original_G1_Diseno_TicMesa, Original_G1_Impresora_Comprobante_TicMesa, Original_G1_Diseno_Comprobante_TicMesa, Original_G1_Salon1, Original_G1_Salon2, Original_G1_Salon3, Original_G1_Salon4, Original_G1_Salon5, Original_G1_Peticion_Comensales, Original_G1_Aplicar_Hora_Feliz, Original_G1_Edicion_Aut_Menu, Original_G1_Edicion_Aut_FastFood, Original_G1_Peticion_Cambio, Original_G1_Pago_Directo, Original_G1_Obligatorio_EntrarComensales)
        End Function
    End Class
    
End Namespace
