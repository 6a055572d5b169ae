Namespace DsConfigAndroidTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_AndroidTableAdapter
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
            tableMapping.DataSetTable = "Config_Android"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Puerto_Escucha", "Puerto_Escucha")
            tableMapping.ColumnMappings.Add("IP_Escucha", "IP_Escucha")
            tableMapping.ColumnMappings.Add("Puerto_Notificaciones", "Puerto_Notificaciones")
            tableMapping.ColumnMappings.Add("IP_Handy1", "IP_Handy1")
            tableMapping.ColumnMappings.Add("IP_Handy2", "IP_Handy2")
            tableMapping.ColumnMappings.Add("IP_Handy3", "IP_Handy3")
            tableMapping.ColumnMappings.Add("IP_Handy4", "IP_Handy4")
            tableMapping.ColumnMappings.Add("IP_Handy5", "IP_Handy5")
            tableMapping.ColumnMappings.Add("IP_Handy6", "IP_Handy6")
            tableMapping.ColumnMappings.Add("IP_Handy7", "IP_Handy7")
            tableMapping.ColumnMappings.Add("IP_Handy8", "IP_Handy8")
            tableMapping.ColumnMappings.Add("IP_Handy9", "IP_Handy9")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio1", "Grupo_Obligatorio1")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio2", "Grupo_Obligatorio2")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio3", "Grupo_Obligatorio3")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio4", "Grupo_Obligatorio4")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio5", "Grupo_Obligatorio5")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio6", "Grupo_Obligatorio6")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio7", "Grupo_Obligatorio7")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio8", "Grupo_Obligatorio8")
            tableMapping.ColumnMappings.Add("Grupo_Obligatorio9", "Grupo_Obligatorio9")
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
            tableMapping.ColumnMappings.Add("Tipo_Comunicacion", "Tipo_Comunicacion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_Android] WHERE (([Terminal] = @Original_Terminal) AND ([Descr"& _ 
                "ipcion] = @Original_Descripcion) AND ([Puerto_Escucha] = @Original_Puerto_Escuch"& _ 
                "a) AND ([IP_Escucha] = @Original_IP_Escucha) AND ([Puerto_Notificaciones] = @Ori"& _ 
                "ginal_Puerto_Notificaciones) AND ([IP_Handy1] = @Original_IP_Handy1) AND ([IP_Ha"& _ 
                "ndy2] = @Original_IP_Handy2) AND ([IP_Handy3] = @Original_IP_Handy3) AND ([IP_Ha"& _ 
                "ndy4] = @Original_IP_Handy4) AND ([IP_Handy5] = @Original_IP_Handy5) AND ([IP_Ha"& _ 
                "ndy6] = @Original_IP_Handy6) AND ([IP_Handy7] = @Original_IP_Handy7) AND ([IP_Ha"& _ 
                "ndy8] = @Original_IP_Handy8) AND ([IP_Handy9] = @Original_IP_Handy9) AND ([Grupo"& _ 
                "_Obligatorio1] = @Original_Grupo_Obligatorio1) AND ([Grupo_Obligatorio2] = @Orig"& _ 
                "inal_Grupo_Obligatorio2) AND ([Grupo_Obligatorio3] = @Original_Grupo_Obligatorio"& _ 
                "3) AND ([Grupo_Obligatorio4] = @Original_Grupo_Obligatorio4) AND ([Grupo_Obligat"& _ 
                "orio5] = @Original_Grupo_Obligatorio5) AND ([Grupo_Obligatorio6] = @Original_Gru"& _ 
                "po_Obligatorio6) AND ([Grupo_Obligatorio7] = @Original_Grupo_Obligatorio7) AND ("& _ 
                "[Grupo_Obligatorio8] = @Original_Grupo_Obligatorio8) AND ([Grupo_Obligatorio9] ="& _ 
                " @Original_Grupo_Obligatorio9) AND ([Camarero_Obligatorio1] = @Original_Camarero"& _ 
                "_Obligatorio1) AND ([Camarero_Obligatorio2] = @Original_Camarero_Obligatorio2) A"& _ 
                "ND ([Camarero_Obligatorio3] = @Original_Camarero_Obligatorio3) AND ([Camarero_Ob"& _ 
                "ligatorio4] = @Original_Camarero_Obligatorio4) AND ([Camarero_Obligatorio5] = @O"& _ 
                "riginal_Camarero_Obligatorio5) AND ([Camarero_Obligatorio6] = @Original_Camarero"& _ 
                "_Obligatorio6) AND ([Camarero_Obligatorio7] = @Original_Camarero_Obligatorio7) A"& _ 
                "ND ([Camarero_Obligatorio8] = @Original_Camarero_Obligatorio8) AND ([Camarero_Ob"& _ 
                "ligatorio9] = @Original_Camarero_Obligatorio9) AND ([Activar_Modo_Demo] = @Origi"& _ 
                "nal_Activar_Modo_Demo) AND ([Tipo_Comunicacion] = @Original_Tipo_Comunicacion))"& _ 
                ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Escucha", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Escucha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Escucha", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Escucha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Notificaciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Notificaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Comunicacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comunicacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_Android] ([Terminal], [Descripcion], [Puerto_Escucha], [IP_Es"& _ 
                "cucha], [Puerto_Notificaciones], [IP_Handy1], [IP_Handy2], [IP_Handy3], [IP_Hand"& _ 
                "y4], [IP_Handy5], [IP_Handy6], [IP_Handy7], [IP_Handy8], [IP_Handy9], [Grupo_Obl"& _ 
                "igatorio1], [Grupo_Obligatorio2], [Grupo_Obligatorio3], [Grupo_Obligatorio4], [G"& _ 
                "rupo_Obligatorio5], [Grupo_Obligatorio6], [Grupo_Obligatorio7], [Grupo_Obligator"& _ 
                "io8], [Grupo_Obligatorio9], [Camarero_Obligatorio1], [Camarero_Obligatorio2], [C"& _ 
                "amarero_Obligatorio3], [Camarero_Obligatorio4], [Camarero_Obligatorio5], [Camare"& _ 
                "ro_Obligatorio6], [Camarero_Obligatorio7], [Camarero_Obligatorio8], [Camarero_Ob"& _ 
                "ligatorio9], [Activar_Modo_Demo], [Tipo_Comunicacion]) VALUES (@Terminal, @Desc"& _ 
                "ripcion, @Puerto_Escucha, @IP_Escucha, @Puerto_Notificaciones, @IP_Handy1, @IP_H"& _ 
                "andy2, @IP_Handy3, @IP_Handy4, @IP_Handy5, @IP_Handy6, @IP_Handy7, @IP_Handy8, @"& _ 
                "IP_Handy9, @Grupo_Obligatorio1, @Grupo_Obligatorio2, @Grupo_Obligatorio3, @Grupo"& _ 
                "_Obligatorio4, @Grupo_Obligatorio5, @Grupo_Obligatorio6, @Grupo_Obligatorio7, @G"& _ 
                "rupo_Obligatorio8, @Grupo_Obligatorio9, @Camarero_Obligatorio1, @Camarero_Obliga"& _ 
                "torio2, @Camarero_Obligatorio3, @Camarero_Obligatorio4, @Camarero_Obligatorio5, "& _ 
                "@Camarero_Obligatorio6, @Camarero_Obligatorio7, @Camarero_Obligatorio8, @Camarer"& _ 
                "o_Obligatorio9, @Activar_Modo_Demo, @Tipo_Comunicacion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Termina"& _ 
                "l, Descripcion, Puerto_Escucha, IP_Escucha, Puerto_Notificaciones, IP_Handy1, IP"& _ 
                "_Handy2, IP_Handy3, IP_Handy4, IP_Handy5, IP_Handy6, IP_Handy7, IP_Handy8, IP_Ha"& _ 
                "ndy9, Grupo_Obligatorio1, Grupo_Obligatorio2, Grupo_Obligatorio3, Grupo_Obligato"& _ 
                "rio4, Grupo_Obligatorio5, Grupo_Obligatorio6, Grupo_Obligatorio7, Grupo_Obligato"& _ 
                "rio8, Grupo_Obligatorio9, Camarero_Obligatorio1, Camarero_Obligatorio2, Camarero"& _ 
                "_Obligatorio3, Camarero_Obligatorio4, Camarero_Obligatorio5, Camarero_Obligatorio"& _ 
                "6, Camarero_Obligatorio7, Camarero_Obligatorio8, Camarero_Obligatorio9, Activar_"& _ 
                "Modo_Demo, Tipo_Comunicacion FROM Config_Android WHERE (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Escucha", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Escucha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Escucha", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Escucha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Notificaciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Notificaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Comunicacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comunicacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_Android] SET [Terminal] = @Terminal, [Descripcion] = @Descripcion,"& _ 
                " [Puerto_Escucha] = @Puerto_Escucha, [IP_Escucha] = @IP_Escucha, [Puerto_Notifica"& _ 
                "ciones] = @Puerto_Notificaciones, [IP_Handy1] = @IP_Handy1, [IP_Handy2] = @IP_Ha"& _ 
                "ndy2, [IP_Handy3] = @IP_Handy3, [IP_Handy4] = @IP_Handy4, [IP_Handy5] = @IP_Handy"& _ 
                "5, [IP_Handy6] = @IP_Handy6, [IP_Handy7] = @IP_Handy7, [IP_Handy8] = @IP_Handy8, "& _ 
                "[IP_Handy9] = @IP_Handy9, [Grupo_Obligatorio1] = @Grupo_Obligatorio1, [Grupo_Obl"& _ 
                "igatorio2] = @Grupo_Obligatorio2, [Grupo_Obligatorio3] = @Grupo_Obligatorio3, [G"& _ 
                "rupo_Obligatorio4] = @Grupo_Obligatorio4, [Grupo_Obligatorio5] = @Grupo_Obligato"& _ 
                "rio5, [Grupo_Obligatorio6] = @Grupo_Obligatorio6, [Grupo_Obligatorio7] = @Grupo_O"& _ 
                "bligatorio7, [Grupo_Obligatorio8] = @Grupo_Obligatorio8, [Grupo_Obligatorio9] = @"& _ 
                "Grupo_Obligatorio9, [Camarero_Obligatorio1] = @Camarero_Obligatorio1, [Camarero_"& _ 
                "Obligatorio2] = @Camarero_Obligatorio2, [Camarero_Obligatorio3] = @Camarero_Obli"& _ 
                "gatorio3, [Camarero_Obligatorio4] = @Camarero_Obligatorio4, [Camarero_Obligatori"& _ 
                "o5] = @Camarero_Obligatorio5, [Camarero_Obligatorio6] = @Camarero_Obligatorio6, "& _ 
                "[Camarero_Obligatorio7] = @Camarero_Obligatorio7, [Camarero_Obligatorio8] = @Cam"& _ 
                "arero_Obligatorio8, [Camarero_Obligatorio9] = @Camarero_Obligatorio9, [Activar_M"& _ 
                "odo_Demo] = @Activar_Modo_Demo, [Tipo_Comunicacion] = @Tipo_Comunicacion WHERE ("& _ 
                "([Terminal] = @Original_Terminal) AND ([Descripcion] = @Original_Descripcion) AND"& _ 
                " ([Puerto_Escucha] = @Original_Puerto_Escucha) AND ([IP_Escucha] = @Original_IP_"& _ 
                "Escucha) AND ([Puerto_Notificaciones] = @Original_Puerto_Notificaciones) AND ([IP"& _ 
                "_Handy1] = @Original_IP_Handy1) AND ([IP_Handy2] = @Original_IP_Handy2) AND ([IP_"& _ 
                "Handy3] = @Original_IP_Handy3) AND ([IP_Handy4] = @Original_IP_Handy4) AND ([IP_H"& _ 
                "andy5] = @Original_IP_Handy5) AND ([IP_Handy6] = @Original_IP_Handy6) AND ([IP_Ha"& _ 
                "ndy7] = @Original_IP_Handy7) AND ([IP_Handy8] = @Original_IP_Handy8) AND ([IP_Han"& _ 
                "dy9] = @Original_IP_Handy9) AND ([Grupo_Obligatorio1] = @Original_Grupo_Obligator"& _ 
                "io1) AND ([Grupo_Obligatorio2] = @Original_Grupo_Obligatorio2) AND ([Grupo_Obliga"& _ 
                "torio3] = @Original_Grupo_Obligatorio3) AND ([Grupo_Obligatorio4] = @Original_Gru"& _ 
                "po_Obligatorio4) AND ([Grupo_Obligatorio5] = @Original_Grupo_Obligatorio5) AND (["& _ 
                "Grupo_Obligatorio6] = @Original_Grupo_Obligatorio6) AND ([Grupo_Obligatorio7] = @"& _ 
                "Original_Grupo_Obligatorio7) AND ([Grupo_Obligatorio8] = @Original_Grupo_Obligato"& _ 
                "rio8) AND ([Grupo_Obligatorio9] = @Original_Grupo_Obligatorio9) AND ([Camarero_Ob"& _ 
                "ligatorio1] = @Original_Camarero_Obligatorio1) AND ([Camarero_Obligatorio2] = @Or"& _ 
                "iginal_Camarero_Obligatorio2) AND ([Camarero_Obligatorio3] = @Original_Camarero_"& _ 
                "Obligatorio3) AND ([Camarero_Obligatorio4] = @Original_Camarero_Obligatorio4) AND"& _ 
                " ([Camarero_Obligatorio5] = @Original_Camarero_Obligatorio5) AND ([Camarero_Obliga"& _ 
                "torio6] = @Original_Camarero_Obligatorio6) AND ([Camarero_Obligatorio7] = @Origin"& _ 
                "al_Camarero_Obligatorio7) AND ([Camarero_Obligatorio8] = @Original_Camarero_Oblig"& _ 
                "atorio8) AND ([Camarero_Obligatorio9] = @Original_Camarero_Obligatorio9) AND ([A"& _ 
                "ctivar_Modo_Demo] = @Original_Activar_Modo_Demo) AND ([Tipo_Comunicacion] = @Ori"& _ 
                "ginal_Tipo_Comunicacion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Descripcion, Puerto_Escucha, IP_Escuc"& _ 
                "ha, Puerto_Notificaciones, IP_Handy1, IP_Handy2, IP_Handy3, IP_Handy4, IP_Handy5"& _ 
                ", IP_Handy6, IP_Handy7, IP_Handy8, IP_Handy9, Grupo_Obligatorio1, Grupo_Obligato"& _ 
                "rio2, Grupo_Obligatorio3, Grupo_Obligatorio4, Grupo_Obligatorio5, Grupo_Obligator"& _ 
                "io6, Grupo_Obligatorio7, Grupo_Obligatorio8, Grupo_Obligatorio9, Camarero_Obliga"& _ 
                "torio1, Camarero_Obligatorio2, Camarero_Obligatorio3, Camarero_Obligatorio4, Cama"& _ 
                "rero_Obligatorio5, Camarero_Obligatorio6, Camarero_Obligatorio7, Camarero_Obligat"& _ 
                "orio8, Camarero_Obligatorio9, Activar_Modo_Demo, Tipo_Comunicacion FROM Config_An"& _ 
                "droid WHERE (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Escucha", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Escucha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Escucha", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Escucha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto_Notificaciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Notificaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IP_Handy9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grupo_Obligatorio9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Obligatorio9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Comunicacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comunicacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Escucha", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Escucha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Escucha", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Escucha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto_Notificaciones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto_Notificaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IP_Handy9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IP_Handy9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grupo_Obligatorio9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Grupo_Obligatorio9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio3", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio4", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio5", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio6", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio7", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio8", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Obligatorio9", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Camarero_Obligatorio9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Modo_Demo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Modo_Demo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Comunicacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comunicacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Descripcion, Puerto_Escucha, IP_Escucha, Puerto_Notificac"& _ 
                "iones, IP_Handy1, IP_Handy2, IP_Handy3, IP_Handy4, IP_Handy5, IP_Handy6, IP_Hand"& _ 
                "y7, IP_Handy8, IP_Handy9, Grupo_Obligatorio1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Grupo_Obligatorio2, "& _ 
                "Grupo_Obligatorio3, Grupo_Obligatorio4, Grupo_Obligatorio5, Grupo_Obligatorio6, "& _ 
                "Grupo_Obligatorio7, Grupo_Obligatorio8, Grupo_Obligatorio9, Camarero_Obligatorio"& _ 
                "1, Camarero_Obligatorio2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Camarero_Obligatorio3, Camarero_Obligatorio4,"& _ 
                " Camarero_Obligatorio5, Camarero_Obligatorio6, Camarero_Obligatorio7, Camarero_O"& _ 
                "bligatorio8, Camarero_Obligatorio9, Activar_Modo_Demo, Tipo_Comunicacion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM        "& _ 
                "    Config_Android"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigAndroid.Config_AndroidDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigAndroid.Config_AndroidDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigAndroid.Config_AndroidDataTable = New DsConfigAndroid.Config_AndroidDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigAndroid.Config_AndroidDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigAndroid) As Integer
            Return Me.Adapter.Update(dataSet, "Config_Android")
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
                    ByVal Original_Puerto_Escucha As Decimal,  _
                    ByVal Original_IP_Escucha As String,  _
                    ByVal Original_Puerto_Notificaciones As Decimal,  _
                    ByVal Original_IP_Handy1 As String,  _
                    ByVal Original_IP_Handy2 As String,  _
                    ByVal Original_IP_Handy3 As String,  _
                    ByVal Original_IP_Handy4 As String,  _
                    ByVal Original_IP_Handy5 As String,  _
                    ByVal Original_IP_Handy6 As String,  _
                    ByVal Original_IP_Handy7 As String,  _
                    ByVal Original_IP_Handy8 As String,  _
                    ByVal Original_IP_Handy9 As String,  _
                    ByVal Original_Grupo_Obligatorio1 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio2 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio3 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio4 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio5 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio6 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio7 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio8 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio9 As Decimal,  _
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
                    ByVal Original_Tipo_Comunicacion As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Puerto_Escucha,Decimal)
            If (Original_IP_Escucha Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Escucha")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_IP_Escucha,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Puerto_Notificaciones,Decimal)
            If (Original_IP_Handy1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy1")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_IP_Handy1,String)
            End If
            If (Original_IP_Handy2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy2")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_IP_Handy2,String)
            End If
            If (Original_IP_Handy3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy3")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_IP_Handy3,String)
            End If
            If (Original_IP_Handy4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy4")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_IP_Handy4,String)
            End If
            If (Original_IP_Handy5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy5")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_IP_Handy5,String)
            End If
            If (Original_IP_Handy6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy6")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_IP_Handy6,String)
            End If
            If (Original_IP_Handy7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy7")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_IP_Handy7,String)
            End If
            If (Original_IP_Handy8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy8")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_IP_Handy8,String)
            End If
            If (Original_IP_Handy9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy9")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_IP_Handy9,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Grupo_Obligatorio1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Grupo_Obligatorio2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Grupo_Obligatorio3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Grupo_Obligatorio4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Grupo_Obligatorio5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Grupo_Obligatorio6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Grupo_Obligatorio7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Grupo_Obligatorio8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Grupo_Obligatorio9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Camarero_Obligatorio1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Camarero_Obligatorio2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Camarero_Obligatorio3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Camarero_Obligatorio4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Camarero_Obligatorio5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Camarero_Obligatorio6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Camarero_Obligatorio7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Camarero_Obligatorio8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Camarero_Obligatorio9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Activar_Modo_Demo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Tipo_Comunicacion,Decimal)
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
                    ByVal Puerto_Escucha As Decimal,  _
                    ByVal IP_Escucha As String,  _
                    ByVal Puerto_Notificaciones As Decimal,  _
                    ByVal IP_Handy1 As String,  _
                    ByVal IP_Handy2 As String,  _
                    ByVal IP_Handy3 As String,  _
                    ByVal IP_Handy4 As String,  _
                    ByVal IP_Handy5 As String,  _
                    ByVal IP_Handy6 As String,  _
                    ByVal IP_Handy7 As String,  _
                    ByVal IP_Handy8 As String,  _
                    ByVal IP_Handy9 As String,  _
                    ByVal Grupo_Obligatorio1 As Decimal,  _
                    ByVal Grupo_Obligatorio2 As Decimal,  _
                    ByVal Grupo_Obligatorio3 As Decimal,  _
                    ByVal Grupo_Obligatorio4 As Decimal,  _
                    ByVal Grupo_Obligatorio5 As Decimal,  _
                    ByVal Grupo_Obligatorio6 As Decimal,  _
                    ByVal Grupo_Obligatorio7 As Decimal,  _
                    ByVal Grupo_Obligatorio8 As Decimal,  _
                    ByVal Grupo_Obligatorio9 As Decimal,  _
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
                    ByVal Tipo_Comunicacion As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Puerto_Escucha,Decimal)
            If (IP_Escucha Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Escucha")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(IP_Escucha,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Puerto_Notificaciones,Decimal)
            If (IP_Handy1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy1")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(IP_Handy1,String)
            End If
            If (IP_Handy2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy2")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(IP_Handy2,String)
            End If
            If (IP_Handy3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy3")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(IP_Handy3,String)
            End If
            If (IP_Handy4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy4")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(IP_Handy4,String)
            End If
            If (IP_Handy5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy5")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(IP_Handy5,String)
            End If
            If (IP_Handy6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy6")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(IP_Handy6,String)
            End If
            If (IP_Handy7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy7")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(IP_Handy7,String)
            End If
            If (IP_Handy8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy8")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(IP_Handy8,String)
            End If
            If (IP_Handy9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy9")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(IP_Handy9,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Grupo_Obligatorio1,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Grupo_Obligatorio2,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Grupo_Obligatorio3,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Grupo_Obligatorio4,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Grupo_Obligatorio5,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Grupo_Obligatorio6,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Grupo_Obligatorio7,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Grupo_Obligatorio8,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Grupo_Obligatorio9,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Camarero_Obligatorio1,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Camarero_Obligatorio2,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Camarero_Obligatorio3,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Camarero_Obligatorio4,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Camarero_Obligatorio5,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Camarero_Obligatorio6,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Camarero_Obligatorio7,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Camarero_Obligatorio8,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Camarero_Obligatorio9,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Activar_Modo_Demo,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Tipo_Comunicacion,Decimal)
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
                    ByVal Puerto_Escucha As Decimal,  _
                    ByVal IP_Escucha As String,  _
                    ByVal Puerto_Notificaciones As Decimal,  _
                    ByVal IP_Handy1 As String,  _
                    ByVal IP_Handy2 As String,  _
                    ByVal IP_Handy3 As String,  _
                    ByVal IP_Handy4 As String,  _
                    ByVal IP_Handy5 As String,  _
                    ByVal IP_Handy6 As String,  _
                    ByVal IP_Handy7 As String,  _
                    ByVal IP_Handy8 As String,  _
                    ByVal IP_Handy9 As String,  _
                    ByVal Grupo_Obligatorio1 As Decimal,  _
                    ByVal Grupo_Obligatorio2 As Decimal,  _
                    ByVal Grupo_Obligatorio3 As Decimal,  _
                    ByVal Grupo_Obligatorio4 As Decimal,  _
                    ByVal Grupo_Obligatorio5 As Decimal,  _
                    ByVal Grupo_Obligatorio6 As Decimal,  _
                    ByVal Grupo_Obligatorio7 As Decimal,  _
                    ByVal Grupo_Obligatorio8 As Decimal,  _
                    ByVal Grupo_Obligatorio9 As Decimal,  _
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
                    ByVal Tipo_Comunicacion As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Puerto_Escucha As Decimal,  _
                    ByVal Original_IP_Escucha As String,  _
                    ByVal Original_Puerto_Notificaciones As Decimal,  _
                    ByVal Original_IP_Handy1 As String,  _
                    ByVal Original_IP_Handy2 As String,  _
                    ByVal Original_IP_Handy3 As String,  _
                    ByVal Original_IP_Handy4 As String,  _
                    ByVal Original_IP_Handy5 As String,  _
                    ByVal Original_IP_Handy6 As String,  _
                    ByVal Original_IP_Handy7 As String,  _
                    ByVal Original_IP_Handy8 As String,  _
                    ByVal Original_IP_Handy9 As String,  _
                    ByVal Original_Grupo_Obligatorio1 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio2 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio3 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio4 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio5 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio6 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio7 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio8 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio9 As Decimal,  _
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
                    ByVal Original_Tipo_Comunicacion As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Puerto_Escucha,Decimal)
            If (IP_Escucha Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Escucha")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(IP_Escucha,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Puerto_Notificaciones,Decimal)
            If (IP_Handy1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy1")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IP_Handy1,String)
            End If
            If (IP_Handy2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy2")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IP_Handy2,String)
            End If
            If (IP_Handy3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy3")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(IP_Handy3,String)
            End If
            If (IP_Handy4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy4")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IP_Handy4,String)
            End If
            If (IP_Handy5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy5")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IP_Handy5,String)
            End If
            If (IP_Handy6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy6")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(IP_Handy6,String)
            End If
            If (IP_Handy7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy7")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(IP_Handy7,String)
            End If
            If (IP_Handy8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy8")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(IP_Handy8,String)
            End If
            If (IP_Handy9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IP_Handy9")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IP_Handy9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Grupo_Obligatorio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Grupo_Obligatorio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Grupo_Obligatorio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Grupo_Obligatorio4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Grupo_Obligatorio5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Grupo_Obligatorio6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Grupo_Obligatorio7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Grupo_Obligatorio8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Grupo_Obligatorio9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Camarero_Obligatorio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Camarero_Obligatorio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Camarero_Obligatorio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Camarero_Obligatorio4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Camarero_Obligatorio5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Camarero_Obligatorio6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Camarero_Obligatorio7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Camarero_Obligatorio8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Camarero_Obligatorio9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Activar_Modo_Demo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Tipo_Comunicacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Puerto_Escucha,Decimal)
            If (Original_IP_Escucha Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Escucha")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_IP_Escucha,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Puerto_Notificaciones,Decimal)
            If (Original_IP_Handy1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy1")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_IP_Handy1,String)
            End If
            If (Original_IP_Handy2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy2")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_IP_Handy2,String)
            End If
            If (Original_IP_Handy3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy3")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_IP_Handy3,String)
            End If
            If (Original_IP_Handy4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy4")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_IP_Handy4,String)
            End If
            If (Original_IP_Handy5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy5")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_IP_Handy5,String)
            End If
            If (Original_IP_Handy6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy6")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_IP_Handy6,String)
            End If
            If (Original_IP_Handy7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy7")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_IP_Handy7,String)
            End If
            If (Original_IP_Handy8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy8")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_IP_Handy8,String)
            End If
            If (Original_IP_Handy9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IP_Handy9")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_IP_Handy9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Grupo_Obligatorio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Grupo_Obligatorio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Grupo_Obligatorio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Grupo_Obligatorio4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Grupo_Obligatorio5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Grupo_Obligatorio6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Grupo_Obligatorio7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Grupo_Obligatorio8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Grupo_Obligatorio9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Camarero_Obligatorio1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Camarero_Obligatorio2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Camarero_Obligatorio3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Camarero_Obligatorio4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Camarero_Obligatorio5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Camarero_Obligatorio6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Camarero_Obligatorio7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Camarero_Obligatorio8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Camarero_Obligatorio9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Activar_Modo_Demo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Tipo_Comunicacion,Decimal)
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
                    ByVal Puerto_Escucha As Decimal,  _
                    ByVal IP_Escucha As String,  _
                    ByVal Puerto_Notificaciones As Decimal,  _
                    ByVal IP_Handy1 As String,  _
                    ByVal IP_Handy2 As String,  _
                    ByVal IP_Handy3 As String,  _
                    ByVal IP_Handy4 As String,  _
                    ByVal IP_Handy5 As String,  _
                    ByVal IP_Handy6 As String,  _
                    ByVal IP_Handy7 As String,  _
                    ByVal IP_Handy8 As String,  _
                    ByVal IP_Handy9 As String,  _
                    ByVal Grupo_Obligatorio1 As Decimal,  _
                    ByVal Grupo_Obligatorio2 As Decimal,  _
                    ByVal Grupo_Obligatorio3 As Decimal,  _
                    ByVal Grupo_Obligatorio4 As Decimal,  _
                    ByVal Grupo_Obligatorio5 As Decimal,  _
                    ByVal Grupo_Obligatorio6 As Decimal,  _
                    ByVal Grupo_Obligatorio7 As Decimal,  _
                    ByVal Grupo_Obligatorio8 As Decimal,  _
                    ByVal Grupo_Obligatorio9 As Decimal,  _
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
                    ByVal Tipo_Comunicacion As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Puerto_Escucha As Decimal,  _
                    ByVal Original_IP_Escucha As String,  _
                    ByVal Original_Puerto_Notificaciones As Decimal,  _
                    ByVal Original_IP_Handy1 As String,  _
                    ByVal Original_IP_Handy2 As String,  _
                    ByVal Original_IP_Handy3 As String,  _
                    ByVal Original_IP_Handy4 As String,  _
                    ByVal Original_IP_Handy5 As String,  _
                    ByVal Original_IP_Handy6 As String,  _
                    ByVal Original_IP_Handy7 As String,  _
                    ByVal Original_IP_Handy8 As String,  _
                    ByVal Original_IP_Handy9 As String,  _
                    ByVal Original_Grupo_Obligatorio1 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio2 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio3 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio4 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio5 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio6 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio7 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio8 As Decimal,  _
                    ByVal Original_Grupo_Obligatorio9 As Decimal,  _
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
                    ByVal Original_Tipo_Comunicacion As Decimal) As Integer
            Return Me.Update(Original_Terminal, Descripcion, Puerto_Escucha, IP_Escucha, Puerto_Notificaciones, IP_Handy1, IP_Handy2, IP_Handy3, IP_Handy4, IP_Handy5, IP_Handy6, IP_Handy7, IP_Handy8, IP_Handy9, Grupo_Obligatorio1, Grupo_Obligatorio2, Grupo_Obligatorio3, Grupo_Obligatorio4, Grupo_Obligatorio5, Grupo_Obligatorio6, Grupo_Obligatorio7, Grupo_Obligatorio8, Grupo_Obligatorio9, Camarero_Obligatorio1, Camarero_Obligatorio2, Camarero_Obligatorio3, Camarero_Obligatorio4, Camarero_Obligatorio5, Camarero_Obligatorio6, Camarero_Obligatorio7, Camarero_Obligatorio8, Camarero_Obligatorio9, Activar_Modo_Demo, Tipo_Comunicacion, Original_Terminal, Original_Descripcion, Original_Puerto_Escucha, Original_IP_Escucha, Original_Puerto_Notificaciones, Original_IP_Handy1, Original_IP_Handy2, Original_IP_Handy3, Original_IP_Handy4, Original_IP_Handy5, Original_IP_Handy6, Original_IP_Handy7, Original_IP_Handy8, Original_IP_Handy9, Original_Grupo_Obligatorio1, Original_Grupo_Obligatorio2, Original_Grupo_Obligatorio3, Original_Grupo_Obligatorio4, Original_Grupo_Obligatorio5, Original_Grupo_Obligatorio6, Original_Grupo_Obligatorio7, Original_Grupo_Obligatorio8, Original_Grupo_Obligatorio9, Original_Camarero_Obligatorio1, Original_Camarero_Obligatorio2, Original_Camarero_Obligatorio3, Original_Camarero_Obligatorio4, Original_Camarero_Obligatorio5, Original_Camarero_Obligatorio6, Original_Camarero_Obligatorio7, Original_Camarero_Obligatorio8, Original_Camarero_Obligatorio9, Original_Activar_Modo_Demo, Original_Tipo_Comunicacion)
        End Function
    End Class
    
End Namespace
