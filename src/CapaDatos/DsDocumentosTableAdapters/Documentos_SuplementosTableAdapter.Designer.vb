Namespace DsDocumentosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Documentos_SuplementosTableAdapter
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
            tableMapping.DataSetTable = "Documentos_Suplementos"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Linea_Documentos", "Linea_Documentos")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("PLU", "PLU")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Total_Linea", "Total_Linea")
            tableMapping.ColumnMappings.Add("Total_Con_Rec_Dto", "Total_Con_Rec_Dto")
            tableMapping.ColumnMappings.Add("Total_Real_Linea", "Total_Real_Linea")
            tableMapping.ColumnMappings.Add("IVA", "IVA")
            tableMapping.ColumnMappings.Add("Base", "Base")
            tableMapping.ColumnMappings.Add("Importe_IVA", "Importe_IVA")
            tableMapping.ColumnMappings.Add("IVA_Incluido", "IVA_Incluido")
            tableMapping.ColumnMappings.Add("Departamento", "Departamento")
            tableMapping.ColumnMappings.Add("Departamento_Principal", "Departamento_Principal")
            tableMapping.ColumnMappings.Add("Personal", "Personal")
            tableMapping.ColumnMappings.Add("Regalo", "Regalo")
            tableMapping.ColumnMappings.Add("Turno", "Turno")
            tableMapping.ColumnMappings.Add("Precio_Teorico_Venta", "Precio_Teorico_Venta")
            tableMapping.ColumnMappings.Add("PMC", "PMC")
            tableMapping.ColumnMappings.Add("UPC", "UPC")
            tableMapping.ColumnMappings.Add("Num_Proporcion", "Num_Proporcion")
            tableMapping.ColumnMappings.Add("Uds_Proporcion", "Uds_Proporcion")
            tableMapping.ColumnMappings.Add("PLU_Descontar_Proporcion", "PLU_Descontar_Proporcion")
            tableMapping.ColumnMappings.Add("Suplemento_De_Menu", "Suplemento_De_Menu")
            tableMapping.ColumnMappings.Add("Linea_Desglose", "Linea_Desglose")
            tableMapping.ColumnMappings.Add("Puntos_Regalo", "Puntos_Regalo")
            tableMapping.ColumnMappings.Add("Tipo_Vip", "Tipo_Vip")
            tableMapping.ColumnMappings.Add("Invitacion", "Invitacion")
            tableMapping.ColumnMappings.Add("PLU_Principal", "PLU_Principal")
            tableMapping.ColumnMappings.Add("PLU_Mitad2", "PLU_Mitad2")
            tableMapping.ColumnMappings.Add("GUID_Item", "GUID_Item")
            tableMapping.ColumnMappings.Add("Tipo_Opcion_Idioma", "Tipo_Opcion_Idioma")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Documentos_Suplementos] WHERE (([Serie] = @Original_Serie) AND "& _ 
                "([Numero] = @Original_Numero) AND ([Linea_Documentos] = @Original_Linea_Documento"& _ 
                "s) AND ([Linea] = @Original_Linea) AND ([Tipo] = @Original_Tipo) AND ([Terminal]"& _ 
                " = @Original_Terminal) AND ([Fecha] = @Original_Fecha) AND ([PLU] = @Original_PL"& _ 
                "U) AND ([Descripcion] = @Original_Descripcion) AND ([Unidades] = @Original_Unidad"& _ 
                "es) AND ([Precio] = @Original_Precio) AND ([Total_Linea] = @Original_Total_Linea"& _ 
                ") AND ([Total_Con_Rec_Dto] = @Original_Total_Con_Rec_Dto) AND ([Total_Real_Linea"& _ 
                "] = @Original_Total_Real_Linea) AND ([IVA] = @Original_IVA) AND ([Base] = @Origin"& _ 
                "al_Base) AND ([Importe_IVA] = @Original_Importe_IVA) AND ([IVA_Incluido] = @Origi"& _ 
                "nal_IVA_Incluido) AND ([Departamento] = @Original_Departamento) AND ([Departament"& _ 
                "o_Principal] = @Original_Departamento_Principal) AND ([Personal] = @Original_Pers"& _ 
                "onal) AND ([Regalo] = @Original_Regalo) AND ([Turno] = @Original_Turno) AND ([Pre"& _ 
                "cio_Teorico_Venta] = @Original_Precio_Teorico_Venta) AND ([PMC] = @Original_PMC)"& _ 
                " AND ([UPC] = @Original_UPC) AND ([Num_Proporcion] = @Original_Num_Proporcion) AN"& _ 
                "D ([Uds_Proporcion] = @Original_Uds_Proporcion) AND ([PLU_Descontar_Proporcion] ="& _ 
                " @Original_PLU_Descontar_Proporcion) AND ([Suplemento_De_Menu] = @Original_Suplem"& _ 
                "ento_De_Menu) AND ([Linea_Desglose] = @Original_Linea_Desglose) AND ([Puntos_Reg"& _ 
                "alo] = @Original_Puntos_Regalo) AND ([Tipo_Vip] = @Original_Tipo_Vip) AND ([Invit"& _ 
                "acion] = @Original_Invitacion) AND ([PLU_Principal] = @Original_PLU_Principal) AN"& _ 
                "D ([PLU_Mitad2] = @Original_PLU_Mitad2) AND ([GUID_Item] = @Original_GUID_Item) A"& _ 
                "ND ([Tipo_Opcion_Idioma] = @Original_Tipo_Opcion_Idioma))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Documentos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Documentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Con_Rec_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Con_Rec_Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Real_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Real_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Incluido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento_Principal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento_Principal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Teorico_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Teorico_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Num_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Descontar_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento_De_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento_De_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Puntos_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Vip", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Vip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Principal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Principal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Mitad2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Mitad2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Opcion_Idioma", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Opcion_Idioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Documentos_Suplementos] ([Serie], [Numero], [Linea_Documentos]"& _ 
                ", [Linea], [Tipo], [Terminal], [Fecha], [PLU], [Descripcion], [Unidades], [Preci"& _ 
                "o], [Total_Linea], [Total_Con_Rec_Dto], [Total_Real_Linea], [IVA], [Base], [Impo"& _ 
                "rte_IVA], [IVA_Incluido], [Departamento], [Departamento_Principal], [Personal], "& _ 
                "[Regalo], [Turno], [Precio_Teorico_Venta], [PMC], [UPC], [Num_Proporcion], [Uds_"& _ 
                "Proporcion], [PLU_Descontar_Proporcion], [Suplemento_De_Menu], [Linea_Desglose],"& _ 
                " [Puntos_Regalo], [Tipo_Vip], [Invitacion], [PLU_Principal], [PLU_Mitad2], [GUID"& _ 
                "_Item], [Tipo_Opcion_Idioma]) VALUES (@Serie, @Numero, @Linea_Documentos, @Linea"& _ 
                ", @Tipo, @Terminal, @Fecha, @PLU, @Descripcion, @Unidades, @Precio, @Total_Linea"& _ 
                ", @Total_Con_Rec_Dto, @Total_Real_Linea, @IVA, @Base, @Importe_IVA, @IVA_Incluid"& _ 
                "o, @Departamento, @Departamento_Principal, @Personal, @Regalo, @Turno, @Precio_T"& _ 
                "eorico_Venta, @PMC, @UPC, @Num_Proporcion, @Uds_Proporcion, @PLU_Descontar_Propo"& _ 
                "rcion, @Suplemento_De_Menu, @Linea_Desglose, @Puntos_Regalo, @Tipo_Vip, @Invitac"& _ 
                "ion, @PLU_Principal, @PLU_Mitad2, @GUID_Item, @Tipo_Opcion_Idioma);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Numero, Li"& _ 
                "nea_Documentos, Linea, Tipo, Terminal, Fecha, PLU, Descripcion, Unidades, Precio,"& _ 
                " Total_Linea, Total_Con_Rec_Dto, Total_Real_Linea, IVA, Base, Importe_IVA, IVA_I"& _ 
                "ncluido, Departamento, Departamento_Principal, Personal, Regalo, Turno, Precio_T"& _ 
                "eorico_Venta, PMC, UPC, Num_Proporcion, Uds_Proporcion, PLU_Descontar_Proporcion"& _ 
                ", Suplemento_De_Menu, Linea_Desglose, Puntos_Regalo, Tipo_Vip, Invitacion, PLU_Pr"& _ 
                "incipal, PLU_Mitad2, GUID_Item, Tipo_Opcion_Idioma FROM Documentos_Suplementos WH"& _ 
                "ERE (Linea = @Linea) AND (Linea_Documentos = @Linea_Documentos) AND (Numero = @Nu"& _ 
                "mero) AND (Serie = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Documentos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Documentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Con_Rec_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Con_Rec_Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Real_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Real_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Incluido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento_Principal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento_Principal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Teorico_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Teorico_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Num_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Descontar_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento_De_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento_De_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Puntos_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Vip", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Vip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Principal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Principal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Mitad2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Mitad2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Opcion_Idioma", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Opcion_Idioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Documentos_Suplementos] SET [Serie] = @Serie, [Numero] = @Numero, ["& _ 
                "Linea_Documentos] = @Linea_Documentos, [Linea] = @Linea, [Tipo] = @Tipo, [Termin"& _ 
                "al] = @Terminal, [Fecha] = @Fecha, [PLU] = @PLU, [Descripcion] = @Descripcion, ["& _ 
                "Unidades] = @Unidades, [Precio] = @Precio, [Total_Linea] = @Total_Linea, [Total_C"& _ 
                "on_Rec_Dto] = @Total_Con_Rec_Dto, [Total_Real_Linea] = @Total_Real_Linea, [IVA] ="& _ 
                " @IVA, [Base] = @Base, [Importe_IVA] = @Importe_IVA, [IVA_Incluido] = @IVA_Inclu"& _ 
                "ido, [Departamento] = @Departamento, [Departamento_Principal] = @Departamento_Pr"& _ 
                "incipal, [Personal] = @Personal, [Regalo] = @Regalo, [Turno] = @Turno, [Precio_T"& _ 
                "eorico_Venta] = @Precio_Teorico_Venta, [PMC] = @PMC, [UPC] = @UPC, [Num_Proporci"& _ 
                "on] = @Num_Proporcion, [Uds_Proporcion] = @Uds_Proporcion, [PLU_Descontar_Propor"& _ 
                "cion] = @PLU_Descontar_Proporcion, [Suplemento_De_Menu] = @Suplemento_De_Menu, [L"& _ 
                "inea_Desglose] = @Linea_Desglose, [Puntos_Regalo] = @Puntos_Regalo, [Tipo_Vip] = "& _ 
                "@Tipo_Vip, [Invitacion] = @Invitacion, [PLU_Principal] = @PLU_Principal, [PLU_Mit"& _ 
                "ad2] = @PLU_Mitad2, [GUID_Item] = @GUID_Item, [Tipo_Opcion_Idioma] = @Tipo_Opcion"& _ 
                "_Idioma WHERE (([Serie] = @Original_Serie) AND ([Numero] = @Original_Numero) AND "& _ 
                "([Linea_Documentos] = @Original_Linea_Documentos) AND ([Linea] = @Original_Linea)"& _ 
                " AND ([Tipo] = @Original_Tipo) AND ([Terminal] = @Original_Terminal) AND ([Fecha]"& _ 
                " = @Original_Fecha) AND ([PLU] = @Original_PLU) AND ([Descripcion] = @Original_D"& _ 
                "escripcion) AND ([Unidades] = @Original_Unidades) AND ([Precio] = @Original_Preci"& _ 
                "o) AND ([Total_Linea] = @Original_Total_Linea) AND ([Total_Con_Rec_Dto] = @Origin"& _ 
                "al_Total_Con_Rec_Dto) AND ([Total_Real_Linea] = @Original_Total_Real_Linea) AND ("& _ 
                "[IVA] = @Original_IVA) AND ([Base] = @Original_Base) AND ([Importe_IVA] = @Origin"& _ 
                "al_Importe_IVA) AND ([IVA_Incluido] = @Original_IVA_Incluido) AND ([Departamento]"& _ 
                " = @Original_Departamento) AND ([Departamento_Principal] = @Original_Departamento"& _ 
                "_Principal) AND ([Personal] = @Original_Personal) AND ([Regalo] = @Original_Rega"& _ 
                "lo) AND ([Turno] = @Original_Turno) AND ([Precio_Teorico_Venta] = @Original_Preci"& _ 
                "o_Teorico_Venta) AND ([PMC] = @Original_PMC) AND ([UPC] = @Original_UPC) AND ([Nu"& _ 
                "m_Proporcion] = @Original_Num_Proporcion) AND ([Uds_Proporcion] = @Original_Uds_"& _ 
                "Proporcion) AND ([PLU_Descontar_Proporcion] = @Original_PLU_Descontar_Proporcion"& _ 
                ") AND ([Suplemento_De_Menu] = @Original_Suplemento_De_Menu) AND ([Linea_Desglose"& _ 
                "] = @Original_Linea_Desglose) AND ([Puntos_Regalo] = @Original_Puntos_Regalo) AND"& _ 
                " ([Tipo_Vip] = @Original_Tipo_Vip) AND ([Invitacion] = @Original_Invitacion) AND "& _ 
                "([PLU_Principal] = @Original_PLU_Principal) AND ([PLU_Mitad2] = @Original_PLU_Mit"& _ 
                "ad2) AND ([GUID_Item] = @Original_GUID_Item) AND ([Tipo_Opcion_Idioma] = @Origina"& _ 
                "l_Tipo_Opcion_Idioma));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Numero, Linea_Documentos, Linea, Tipo, Ter"& _ 
                "minal, Fecha, PLU, Descripcion, Unidades, Precio, Total_Linea, Total_Con_Rec_Dto"& _ 
                ", Total_Real_Linea, IVA, Base, Importe_IVA, IVA_Incluido, Departamento, Departame"& _ 
                "nto_Principal, Personal, Regalo, Turno, Precio_Teorico_Venta, PMC, UPC, Num_Prop"& _ 
                "orcion, Uds_Proporcion, PLU_Descontar_Proporcion, Suplemento_De_Menu, Linea_Desgl"& _ 
                "ose, Puntos_Regalo, Tipo_Vip, Invitacion, PLU_Principal, PLU_Mitad2, GUID_Item, T"& _ 
                "ipo_Opcion_Idioma FROM Documentos_Suplementos WHERE (Linea = @Linea) AND (Linea_D"& _ 
                "ocumentos = @Linea_Documentos) AND (Numero = @Numero) AND (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Documentos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Documentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Con_Rec_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Con_Rec_Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Real_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Real_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVA_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Incluido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamento_Principal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento_Principal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Teorico_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Teorico_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Num_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Descontar_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Descontar_Proporcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento_De_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento_De_Menu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Puntos_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Vip", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Vip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Principal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Principal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU_Mitad2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Mitad2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Opcion_Idioma", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Opcion_Idioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Documentos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Documentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Con_Rec_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Con_Rec_Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Real_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Real_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Base", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Base", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVA_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVA_Incluido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamento_Principal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Departamento_Principal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Personal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regalo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Teorico_Venta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Teorico_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Num_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Descontar_Proporcion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Descontar_Proporcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento_De_Menu", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Suplemento_De_Menu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Puntos_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Vip", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Vip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Invitacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Invitacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Principal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Principal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU_Mitad2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU_Mitad2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GUID_Item", Global.System.Data.SqlDbType.Binary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GUID_Item", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Opcion_Idioma", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Opcion_Idioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Serie, Numero, Linea_Documentos, Linea, Tipo, Terminal, Fecha, PLU, Descr"& _ 
                "ipcion, Unidades, Precio, Total_Linea, Total_Con_Rec_Dto, Total_Real_Linea, IVA,"& _ 
                " Base, Importe_IVA, IVA_Incluido, Departamento, Departamento_Principal, Personal"& _ 
                ", Regalo, Turno, Precio_Teorico_Venta, PMC, UPC, Num_Proporcion, Uds_Proporcion,"& _ 
                " PLU_Descontar_Proporcion, Suplemento_De_Menu, Linea_Desglose, Puntos_Regalo, Tip"& _ 
                "o_Vip, Invitacion, PLU_Principal, PLU_Mitad2, GUID_Item, Tipo_Opcion_Idioma FROM "& _ 
                "dbo.Documentos_Suplementos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDocumentos.Documentos_SuplementosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsDocumentos.Documentos_SuplementosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDocumentos.Documentos_SuplementosDataTable = New DsDocumentos.Documentos_SuplementosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsDocumentos.Documentos_SuplementosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsDocumentos) As Integer
            Return Me.Adapter.Update(dataSet, "Documentos_Suplementos")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Linea_Documentos As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Total_Linea As Decimal, ByVal Original_Total_Con_Rec_Dto As Decimal, ByVal Original_Total_Real_Linea As Decimal, ByVal Original_IVA As Decimal, ByVal Original_Base As Decimal, ByVal Original_Importe_IVA As Decimal, ByVal Original_IVA_Incluido As Boolean, ByVal Original_Departamento As Decimal, ByVal Original_Departamento_Principal As Decimal, ByVal Original_Personal As Boolean, ByVal Original_Regalo As Boolean, ByVal Original_Turno As Decimal, ByVal Original_Precio_Teorico_Venta As Decimal, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_Num_Proporcion As Decimal, ByVal Original_Uds_Proporcion As Decimal, ByVal Original_PLU_Descontar_Proporcion As Decimal, ByVal Original_Suplemento_De_Menu As Boolean, ByVal Original_Linea_Desglose As Decimal, ByVal Original_Puntos_Regalo As Decimal, ByVal Original_Tipo_Vip As Decimal, ByVal Original_Invitacion As Boolean, ByVal Original_PLU_Principal As Decimal, ByVal Original_PLU_Mitad2 As Decimal, ByVal Original_GUID_Item() As Byte, ByVal Original_Tipo_Opcion_Idioma As Decimal) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea_Documentos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Total_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Total_Con_Rec_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Total_Real_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Base,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Importe_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_IVA_Incluido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Departamento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Departamento_Principal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Personal,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Regalo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Turno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Precio_Teorico_Venta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_PMC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_UPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Num_Proporcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Uds_Proporcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_PLU_Descontar_Proporcion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Suplemento_De_Menu,Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Linea_Desglose,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Puntos_Regalo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Tipo_Vip,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Invitacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_PLU_Principal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_PLU_Mitad2,Decimal)
            If (Original_GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Item")
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_GUID_Item,Byte())
            End If
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Tipo_Opcion_Idioma,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal Numero As Decimal, ByVal Linea_Documentos As Decimal, ByVal Linea As Decimal, ByVal Tipo As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Total_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Total_Real_Linea As Decimal, ByVal IVA As Decimal, ByVal Base As Decimal, ByVal Importe_IVA As Decimal, ByVal IVA_Incluido As Boolean, ByVal Departamento As Decimal, ByVal Departamento_Principal As Decimal, ByVal Personal As Boolean, ByVal Regalo As Boolean, ByVal Turno As Decimal, ByVal Precio_Teorico_Venta As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal Num_Proporcion As Decimal, ByVal Uds_Proporcion As Decimal, ByVal PLU_Descontar_Proporcion As Decimal, ByVal Suplemento_De_Menu As Boolean, ByVal Linea_Desglose As Decimal, ByVal Puntos_Regalo As Decimal, ByVal Tipo_Vip As Decimal, ByVal Invitacion As Boolean, ByVal PLU_Principal As Decimal, ByVal PLU_Mitad2 As Decimal, ByVal GUID_Item() As Byte, ByVal Tipo_Opcion_Idioma As Decimal) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea_Documentos,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Total_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Total_Con_Rec_Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Total_Real_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Base,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Importe_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(IVA_Incluido,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Departamento,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Departamento_Principal,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Personal,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Regalo,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Turno,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Precio_Teorico_Venta,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Num_Proporcion,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Uds_Proporcion,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(PLU_Descontar_Proporcion,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Suplemento_De_Menu,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Linea_Desglose,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Puntos_Regalo,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Tipo_Vip,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Invitacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(PLU_Principal,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(PLU_Mitad2,Decimal)
            If (GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Item")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(GUID_Item,Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Tipo_Opcion_Idioma,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Serie As String, ByVal Numero As Decimal, ByVal Linea_Documentos As Decimal, ByVal Linea As Decimal, ByVal Tipo As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Total_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Total_Real_Linea As Decimal, ByVal IVA As Decimal, ByVal Base As Decimal, ByVal Importe_IVA As Decimal, ByVal IVA_Incluido As Boolean, ByVal Departamento As Decimal, ByVal Departamento_Principal As Decimal, ByVal Personal As Boolean, ByVal Regalo As Boolean, ByVal Turno As Decimal, ByVal Precio_Teorico_Venta As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal Num_Proporcion As Decimal, ByVal Uds_Proporcion As Decimal, ByVal PLU_Descontar_Proporcion As Decimal, ByVal Suplemento_De_Menu As Boolean, ByVal Linea_Desglose As Decimal, ByVal Puntos_Regalo As Decimal, ByVal Tipo_Vip As Decimal, ByVal Invitacion As Boolean, ByVal PLU_Principal As Decimal, ByVal PLU_Mitad2 As Decimal, ByVal GUID_Item() As Byte, ByVal Tipo_Opcion_Idioma As Decimal, ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Linea_Documentos As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Total_Linea As Decimal, ByVal Original_Total_Con_Rec_Dto As Decimal, ByVal Original_Total_Real_Linea As Decimal, ByVal Original_IVA As Decimal, ByVal Original_Base As Decimal, ByVal Original_Importe_IVA As Decimal, ByVal Original_IVA_Incluido As Boolean, ByVal Original_Departamento As Decimal, ByVal Original_Departamento_Principal As Decimal, ByVal Original_Personal As Boolean, ByVal Original_Regalo As Boolean, ByVal Original_Turno As Decimal, ByVal Original_Precio_Teorico_Venta As Decimal, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_Num_Proporcion As Decimal, ByVal Original_Uds_Proporcion As Decimal, ByVal Original_PLU_Descontar_Proporcion As Decimal, ByVal Original_Suplemento_De_Menu As Boolean, ByVal Original_Linea_Desglose As Decimal, ByVal Original_Puntos_Regalo As Decimal, ByVal Original_Tipo_Vip As Decimal, ByVal Original_Invitacion As Boolean, ByVal Original_PLU_Principal As Decimal, ByVal Original_PLU_Mitad2 As Decimal, ByVal Original_GUID_Item() As Byte, ByVal Original_Tipo_Opcion_Idioma As Decimal) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea_Documentos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Total_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Total_Con_Rec_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Total_Real_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Importe_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(IVA_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Departamento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Departamento_Principal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Precio_Teorico_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Num_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Uds_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PLU_Descontar_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Suplemento_De_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Linea_Desglose,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Tipo_Vip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Invitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(PLU_Principal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(PLU_Mitad2,Decimal)
            If (GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GUID_Item")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(GUID_Item,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Tipo_Opcion_Idioma,Decimal)
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Linea_Documentos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Total_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Total_Con_Rec_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Total_Real_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Base,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Importe_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_IVA_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Departamento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Departamento_Principal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Personal,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Regalo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Precio_Teorico_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Num_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Uds_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_PLU_Descontar_Proporcion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Suplemento_De_Menu,Boolean)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Linea_Desglose,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Puntos_Regalo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Tipo_Vip,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Invitacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_PLU_Principal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_PLU_Mitad2,Decimal)
            If (Original_GUID_Item Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GUID_Item")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_GUID_Item,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Tipo_Opcion_Idioma,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Tipo As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Total_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Total_Real_Linea As Decimal, ByVal IVA As Decimal, ByVal Base As Decimal, ByVal Importe_IVA As Decimal, ByVal IVA_Incluido As Boolean, ByVal Departamento As Decimal, ByVal Departamento_Principal As Decimal, ByVal Personal As Boolean, ByVal Regalo As Boolean, ByVal Turno As Decimal, ByVal Precio_Teorico_Venta As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal Num_Proporcion As Decimal, ByVal Uds_Proporcion As Decimal, ByVal PLU_Descontar_Proporcion As Decimal, ByVal Suplemento_De_Menu As Boolean, ByVal Linea_Desglose As Decimal, ByVal Puntos_Regalo As Decimal, ByVal Tipo_Vip As Decimal, ByVal Invitacion As Boolean, ByVal PLU_Principal As Decimal, ByVal PLU_Mitad2 As Decimal, ByVal GUID_Item() As Byte, ByVal Tipo_Opcion_Idioma As Decimal, ByVal Original_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_Linea_Documentos As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Total_Linea As Decimal, ByVal Original_Total_Con_Rec_Dto As Decimal, ByVal Original_Total_Real_Linea As Decimal, ByVal Original_IVA As Decimal, ByVal Original_Base As Decimal, ByVal Original_Importe_IVA As Decimal, ByVal Original_IVA_Incluido As Boolean, ByVal Original_Departamento As Decimal, ByVal Original_Departamento_Principal As Decimal, ByVal Original_Personal As Boolean, ByVal Original_Regalo As Boolean, ByVal Original_Turno As Decimal, ByVal Original_Precio_Teorico_Venta As Decimal, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_Num_Proporcion As Decimal, ByVal Original_Uds_Proporcion As Decimal, ByVal Original_PLU_Descontar_Proporcion As Decimal, ByVal Original_Suplemento_De_Menu As Boolean, ByVal Original_Linea_Desglose As Decimal, ByVal Original_Puntos_Regalo As Decimal, ByVal Original_Tipo_Vip As Decimal, ByVal Original_Invitacion As Boolean, ByVal Original_PLU_Principal As Decimal, ByVal Original_PLU_Mitad2 As Decimal, ByVal Original_GUID_Item() As Byte, ByVal Original_Tipo_Opcion_Idioma As Decimal) As Integer
            Return Me.Update(Original_Serie, Original_Numero, Original_Linea_Documentos, Original_Linea, Tipo, Terminal, Fecha, PLU, Descripcion, Unidades, Precio, Total_Linea, Total_Con_Rec_Dto, Total_Real_Linea, IVA, Base, Importe_IVA, IVA_Incluido, Departamento, Departamento_Principal, Personal, Regalo, Turno, Precio_Teorico_Venta, PMC, UPC, Num_Proporcion, Uds_Proporcion, PLU_Descontar_Proporcion, Suplemento_De_Menu, Linea_Desglose, Puntos_Regalo, Tipo_Vip, Invitacion, PLU_Principal, PLU_Mitad2, GUID_Item, Tipo_Opcion_Idioma, Original_Serie, Original_Numero, Original_Linea_Documentos, Original_Linea, Original_Tipo, Original_Terminal, Original_Fecha, Original_PLU, Original_Descripcion, Original_Unidades, Original_Precio, Original_Total_Linea, Original_Total_Con_Rec_Dto, Original_Total_Real_Linea, Original_IVA, Original_Base, Original_Importe_IVA, Original_IVA_Incluido, Original_Departamento, Original_Departamento_Principal, Original_Personal, Original_Regalo, Original_Turno, Original_Precio_Teorico_Venta, Original_PMC, Original_UPC, Original_Num_Proporcion, Original_Uds_Proporcion, Original_PLU_Descontar_Proporcion, Original_Suplemento_De_Menu, Original_Linea_Desglose, Original_Puntos_Regalo, Original_Tipo_Vip, Original_Invitacion, Original_PLU_Principal, Original_PLU_Mitad2, Original_GUID_Item, Original_Tipo_Opcion_Idioma)
        End Function
    End Class
    
End Namespace
