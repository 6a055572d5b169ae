Namespace DsTraspasoAlmacenesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TraspasoAlmacenes_LineasTableAdapter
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
            tableMapping.DataSetTable = "TraspasoAlmacenes_Lineas"
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Cod_Articulo", "Cod_Articulo")
            tableMapping.ColumnMappings.Add("Uds", "Uds")
            tableMapping.ColumnMappings.Add("Alma_Entrada", "Alma_Entrada")
            tableMapping.ColumnMappings.Add("Alma_Salida", "Alma_Salida")
            tableMapping.ColumnMappings.Add("Motivo", "Motivo")
            tableMapping.ColumnMappings.Add("Trasp_Comunicaciones", "Trasp_Comunicaciones")
            tableMapping.ColumnMappings.Add("Fecha_Trasp_Comunicaciones", "Fecha_Trasp_Comunicaciones")
            tableMapping.ColumnMappings.Add("PMC", "PMC")
            tableMapping.ColumnMappings.Add("UPC", "UPC")
            tableMapping.ColumnMappings.Add("PVP1", "PVP1")
            tableMapping.ColumnMappings.Add("PVP2", "PVP2")
            tableMapping.ColumnMappings.Add("PVP3", "PVP3")
            tableMapping.ColumnMappings.Add("PVP4", "PVP4")
            tableMapping.ColumnMappings.Add("PVP5", "PVP5")
            tableMapping.ColumnMappings.Add("UdsCoef", "UdsCoef")
            tableMapping.ColumnMappings.Add("Coeficiente", "Coeficiente")
            tableMapping.ColumnMappings.Add("Indice_Coeficiente", "Indice_Coeficiente")
            tableMapping.ColumnMappings.Add("Lote", "Lote")
            tableMapping.ColumnMappings.Add("Articulo_Trazabilidad", "Articulo_Trazabilidad")
            tableMapping.ColumnMappings.Add("Uds_Lote_Trazabilidad", "Uds_Lote_Trazabilidad")
            tableMapping.ColumnMappings.Add("Articulo_NSerie", "Articulo_NSerie")
            tableMapping.ColumnMappings.Add("Articulo_TyC", "Articulo_TyC")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TraspasoAlmacenes_Lineas] WHERE (([Fecha] = @Original_Fecha) AND (["& _ 
                "Linea] = @Original_Linea) AND ([Cod_Articulo] = @Original_Cod_Articulo) AND ([Ud"& _ 
                "s] = @Original_Uds) AND ([Alma_Entrada] = @Original_Alma_Entrada) AND ([Alma_Sal"& _ 
                "ida] = @Original_Alma_Salida) AND ([Motivo] = @Original_Motivo) AND ([Trasp_Comu"& _ 
                "nicaciones] = @Original_Trasp_Comunicaciones) AND ([Fecha_Trasp_Comunicaciones] "& _ 
                "= @Original_Fecha_Trasp_Comunicaciones) AND ([PMC] = @Original_PMC) AND ([UPC] ="& _ 
                " @Original_UPC) AND ([PVP1] = @Original_PVP1) AND ([PVP2] = @Original_PVP2) AND ("& _ 
                "[PVP3] = @Original_PVP3) AND ([PVP4] = @Original_PVP4) AND ([PVP5] = @Original_PV"& _ 
                "P5) AND ([UdsCoef] = @Original_UdsCoef) AND ([Coeficiente] = @Original_Coeficient"& _ 
                "e) AND ([Indice_Coeficiente] = @Original_Indice_Coeficiente) AND ([Lote] = @Orig"& _ 
                "inal_Lote) AND ([Articulo_Trazabilidad] = @Original_Articulo_Trazabilidad) AND (["& _ 
                "Uds_Lote_Trazabilidad] = @Original_Uds_Lote_Trazabilidad) AND ([Articulo_NSerie]"& _ 
                " = @Original_Articulo_NSerie) AND ([Articulo_TyC] = @Original_Articulo_TyC))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Alma_Entrada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Alma_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Alma_Salida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Alma_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Motivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Trasp_Comunicaciones", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UdsCoef", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UdsCoef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [TraspasoAlmacenes_Lineas] ([Fecha], [Linea], [Cod_Articulo], [Uds], "& _ 
                "[Alma_Entrada], [Alma_Salida], [Motivo], [Trasp_Comunicaciones], [Fecha_Trasp_Co"& _ 
                "municaciones], [PMC], [UPC], [PVP1], [PVP2], [PVP3], [PVP4], [PVP5], [UdsCoef], "& _ 
                "[Coeficiente], [Indice_Coeficiente], [Lote], [Articulo_Trazabilidad], [Uds_Lote_"& _ 
                "Trazabilidad], [Articulo_NSerie], [Articulo_TyC]) VALUES (@Fecha, @Linea, @Cod_A"& _ 
                "rticulo, @Uds, @Alma_Entrada, @Alma_Salida, @Motivo, @Trasp_Comunicaciones, @Fec"& _ 
                "ha_Trasp_Comunicaciones, @PMC, @UPC, @PVP1, @PVP2, @PVP3, @PVP4, @PVP5, @UdsCoe"& _ 
                "f, @Coeficiente, @Indice_Coeficiente, @Lote, @Articulo_Trazabilidad, @Uds_Lote_T"& _ 
                "razabilidad, @Articulo_NSerie, @Articulo_TyC);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Fecha, Linea, Cod_Arti"& _ 
                "culo, Uds, Alma_Entrada, Alma_Salida, Motivo, Trasp_Comunicaciones, Fecha_Trasp_"& _ 
                "Comunicaciones, PMC, UPC, PVP1, PVP2, PVP3, PVP4, PVP5, UdsCoef, Coeficiente, Ind"& _ 
                "ice_Coeficiente, Lote, Articulo_Trazabilidad, Uds_Lote_Trazabilidad, Articulo_NS"& _ 
                "erie, Articulo_TyC FROM TraspasoAlmacenes_Lineas WHERE (Fecha = @Fecha) AND (Lin"& _ 
                "ea = @Linea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Alma_Entrada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Alma_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Alma_Salida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Alma_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Motivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Trasp_Comunicaciones", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UdsCoef", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UdsCoef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [TraspasoAlmacenes_Lineas] SET [Fecha] = @Fecha, [Linea] = @Linea, [Cod_Art"& _ 
                "iculo] = @Cod_Articulo, [Uds] = @Uds, [Alma_Entrada] = @Alma_Entrada, [Alma_Sali"& _ 
                "da] = @Alma_Salida, [Motivo] = @Motivo, [Trasp_Comunicaciones] = @Trasp_Comunica"& _ 
                "ciones, [Fecha_Trasp_Comunicaciones] = @Fecha_Trasp_Comunicaciones, [PMC] = @PMC"& _ 
                ", [UPC] = @UPC, [PVP1] = @PVP1, [PVP2] = @PVP2, [PVP3] = @PVP3, [PVP4] = @PVP4, "& _ 
                "[PVP5] = @PVP5, [UdsCoef] = @UdsCoef, [Coeficiente] = @Coeficiente, [Indice_Coefi"& _ 
                "ciente] = @Indice_Coeficiente, [Lote] = @Lote, [Articulo_Trazabilidad] = @Articul"& _ 
                "o_Trazabilidad, [Uds_Lote_Trazabilidad] = @Uds_Lote_Trazabilidad, [Articulo_NSer"& _ 
                "ie] = @Articulo_NSerie, [Articulo_TyC] = @Articulo_TyC WHERE (([Fecha] = @Origina"& _ 
                "l_Fecha) AND ([Linea] = @Original_Linea) AND ([Cod_Articulo] = @Original_Cod_Arti"& _ 
                "culo) AND ([Uds] = @Original_Uds) AND ([Alma_Entrada] = @Original_Alma_Entrada) A"& _ 
                "ND ([Alma_Salida] = @Original_Alma_Salida) AND ([Motivo] = @Original_Motivo) AND"& _ 
                " ([Trasp_Comunicaciones] = @Original_Trasp_Comunicaciones) AND ([Fecha_Trasp_Com"& _ 
                "unicaciones] = @Original_Fecha_Trasp_Comunicaciones) AND ([PMC] = @Original_PMC)"& _ 
                " AND ([UPC] = @Original_UPC) AND ([PVP1] = @Original_PVP1) AND ([PVP2] = @Origina"& _ 
                "l_PVP2) AND ([PVP3] = @Original_PVP3) AND ([PVP4] = @Original_PVP4) AND ([PVP5] ="& _ 
                " @Original_PVP5) AND ([UdsCoef] = @Original_UdsCoef) AND ([Coeficiente] = @Origin"& _ 
                "al_Coeficiente) AND ([Indice_Coeficiente] = @Original_Indice_Coeficiente) AND (["& _ 
                "Lote] = @Original_Lote) AND ([Articulo_Trazabilidad] = @Original_Articulo_Trazabi"& _ 
                "lidad) AND ([Uds_Lote_Trazabilidad] = @Original_Uds_Lote_Trazabilidad) AND ([Art"& _ 
                "iculo_NSerie] = @Original_Articulo_NSerie) AND ([Articulo_TyC] = @Original_Articu"& _ 
                "lo_TyC));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Fecha, Linea, Cod_Articulo, Uds, Alma_Entrada, Alma_Salida"& _ 
                ", Motivo, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones, PMC, UPC, PVP1, PVP2"& _ 
                ", PVP3, PVP4, PVP5, UdsCoef, Coeficiente, Indice_Coeficiente, Lote, Articulo_Traz"& _ 
                "abilidad, Uds_Lote_Trazabilidad, Articulo_NSerie, Articulo_TyC FROM TraspasoAlma"& _ 
                "cenes_Lineas WHERE (Fecha = @Fecha) AND (Linea = @Linea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Alma_Entrada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Alma_Entrada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Alma_Salida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Alma_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Motivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Trasp_Comunicaciones", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UdsCoef", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UdsCoef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Alma_Entrada", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Alma_Entrada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Alma_Salida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Alma_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Motivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Trasp_Comunicaciones", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVP5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UdsCoef", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UdsCoef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_StocksConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Fecha, Linea, Cod_Articulo, Uds, Alma_Entrada, Alma_Salida, Motivo, Trasp_"& _ 
                "Comunicaciones, Fecha_Trasp_Comunicaciones, PMC, UPC, PVP1, PVP2, PVP3, PVP4, PVP"& _ 
                "5, UdsCoef, Coeficiente, Indice_Coeficiente, Lote, Articulo_Trazabilidad, Uds_Lo"& _ 
                "te_Trazabilidad, Articulo_NSerie, Articulo_TyC FROM TraspasoAlmacenes_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsTraspasoAlmacenes.TraspasoAlmacenes_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsTraspasoAlmacenes.TraspasoAlmacenes_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsTraspasoAlmacenes.TraspasoAlmacenes_LineasDataTable = New DsTraspasoAlmacenes.TraspasoAlmacenes_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsTraspasoAlmacenes.TraspasoAlmacenes_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsTraspasoAlmacenes) As Integer
            Return Me.Adapter.Update(dataSet, "TraspasoAlmacenes_Lineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Cod_Articulo As Decimal, ByVal Original_Uds As Decimal, ByVal Original_Alma_Entrada As Decimal, ByVal Original_Alma_Salida As Decimal, ByVal Original_Motivo As Decimal, ByVal Original_Trasp_Comunicaciones As Boolean, ByVal Original_Fecha_Trasp_Comunicaciones As Date, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_PVP1 As Decimal, ByVal Original_PVP2 As Decimal, ByVal Original_PVP3 As Decimal, ByVal Original_PVP4 As Decimal, ByVal Original_PVP5 As Decimal, ByVal Original_UdsCoef As Decimal, ByVal Original_Coeficiente As Decimal, ByVal Original_Indice_Coeficiente As Decimal, ByVal Original_Lote As String, ByVal Original_Articulo_Trazabilidad As Boolean, ByVal Original_Uds_Lote_Trazabilidad As Decimal, ByVal Original_Articulo_NSerie As Boolean, ByVal Original_Articulo_TyC As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Cod_Articulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Uds,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Alma_Entrada,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Alma_Salida,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Motivo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Trasp_Comunicaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Fecha_Trasp_Comunicaciones,Date)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_PMC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_UPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_PVP1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_PVP2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_PVP3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_PVP4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_PVP5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_UdsCoef,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Coeficiente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Indice_Coeficiente,Decimal)
            If (Original_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Lote,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Articulo_Trazabilidad,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Articulo_NSerie,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Articulo_TyC,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Cod_Articulo As Decimal, ByVal Uds As Decimal, ByVal Alma_Entrada As Decimal, ByVal Alma_Salida As Decimal, ByVal Motivo As Decimal, ByVal Trasp_Comunicaciones As Boolean, ByVal Fecha_Trasp_Comunicaciones As Date, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal, ByVal UdsCoef As Decimal, ByVal Coeficiente As Decimal, ByVal Indice_Coeficiente As Decimal, ByVal Lote As String, ByVal Articulo_Trazabilidad As Boolean, ByVal Uds_Lote_Trazabilidad As Decimal, ByVal Articulo_NSerie As Boolean, ByVal Articulo_TyC As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Cod_Articulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Alma_Entrada,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Alma_Salida,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Motivo,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Trasp_Comunicaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Fecha_Trasp_Comunicaciones,Date)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(PVP1,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(PVP2,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(PVP3,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(PVP4,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(PVP5,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(UdsCoef,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Coeficiente,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Indice_Coeficiente,Decimal)
            If (Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Lote,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Articulo_Trazabilidad,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Articulo_NSerie,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Articulo_TyC,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Cod_Articulo As Decimal, ByVal Uds As Decimal, ByVal Alma_Entrada As Decimal, ByVal Alma_Salida As Decimal, ByVal Motivo As Decimal, ByVal Trasp_Comunicaciones As Boolean, ByVal Fecha_Trasp_Comunicaciones As Date, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal, ByVal UdsCoef As Decimal, ByVal Coeficiente As Decimal, ByVal Indice_Coeficiente As Decimal, ByVal Lote As String, ByVal Articulo_Trazabilidad As Boolean, ByVal Uds_Lote_Trazabilidad As Decimal, ByVal Articulo_NSerie As Boolean, ByVal Articulo_TyC As Boolean, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Cod_Articulo As Decimal, ByVal Original_Uds As Decimal, ByVal Original_Alma_Entrada As Decimal, ByVal Original_Alma_Salida As Decimal, ByVal Original_Motivo As Decimal, ByVal Original_Trasp_Comunicaciones As Boolean, ByVal Original_Fecha_Trasp_Comunicaciones As Date, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_PVP1 As Decimal, ByVal Original_PVP2 As Decimal, ByVal Original_PVP3 As Decimal, ByVal Original_PVP4 As Decimal, ByVal Original_PVP5 As Decimal, ByVal Original_UdsCoef As Decimal, ByVal Original_Coeficiente As Decimal, ByVal Original_Indice_Coeficiente As Decimal, ByVal Original_Lote As String, ByVal Original_Articulo_Trazabilidad As Boolean, ByVal Original_Uds_Lote_Trazabilidad As Decimal, ByVal Original_Articulo_NSerie As Boolean, ByVal Original_Articulo_TyC As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cod_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Alma_Entrada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Alma_Salida,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Motivo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Trasp_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Fecha_Trasp_Comunicaciones,Date)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(PVP1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PVP2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PVP3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PVP4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(PVP5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(UdsCoef,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Coeficiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Indice_Coeficiente,Decimal)
            If (Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Lote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Articulo_Trazabilidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Articulo_NSerie,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Articulo_TyC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Cod_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Alma_Entrada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Alma_Salida,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Motivo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Trasp_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Fecha_Trasp_Comunicaciones,Date)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_PVP1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_PVP2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_PVP3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_PVP4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_PVP5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_UdsCoef,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Coeficiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Indice_Coeficiente,Decimal)
            If (Original_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Lote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Articulo_Trazabilidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Articulo_NSerie,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Articulo_TyC,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Cod_Articulo As Decimal, ByVal Uds As Decimal, ByVal Alma_Entrada As Decimal, ByVal Alma_Salida As Decimal, ByVal Motivo As Decimal, ByVal Trasp_Comunicaciones As Boolean, ByVal Fecha_Trasp_Comunicaciones As Date, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal, ByVal UdsCoef As Decimal, ByVal Coeficiente As Decimal, ByVal Indice_Coeficiente As Decimal, ByVal Lote As String, ByVal Articulo_Trazabilidad As Boolean, ByVal Uds_Lote_Trazabilidad As Decimal, ByVal Articulo_NSerie As Boolean, ByVal Articulo_TyC As Boolean, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Cod_Articulo As Decimal, ByVal Original_Uds As Decimal, ByVal Original_Alma_Entrada As Decimal, ByVal Original_Alma_Salida As Decimal, ByVal Original_Motivo As Decimal, ByVal Original_Trasp_Comunicaciones As Boolean, ByVal Original_Fecha_Trasp_Comunicaciones As Date, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_PVP1 As Decimal, ByVal Original_PVP2 As Decimal, ByVal Original_PVP3 As Decimal, ByVal Original_PVP4 As Decimal, ByVal Original_PVP5 As Decimal, ByVal Original_UdsCoef As Decimal, ByVal Original_Coeficiente As Decimal, ByVal Original_Indice_Coeficiente As Decimal, ByVal Original_Lote As String, ByVal Original_Articulo_Trazabilidad As Boolean, ByVal Original_Uds_Lote_Trazabilidad As Decimal, ByVal Original_Articulo_NSerie As Boolean, ByVal Original_Articulo_TyC As Boolean) As Integer
            Return Me.Update(Original_Fecha, Original_Linea, Cod_Articulo, Uds, Alma_Entrada, Alma_Salida, Motivo, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones, PMC, UPC, PVP1, PVP2, PVP3, PVP4, PVP5, UdsCoef, Coeficiente, Indice_Coeficiente, Lote, Articulo_Trazabilidad, Uds_Lote_Trazabilidad, Articulo_NSerie, Articulo_TyC, Original_Fecha, Original_Linea, Original_Cod_Articulo, Original_Uds, Original_Alma_Entrada, Original_Alma_Salida, Original_Motivo, Original_Trasp_Comunicaciones, Original_Fecha_Trasp_Comunicaciones, Original_PMC, Original_UPC, Original_PVP1, Original_PVP2, Original_PVP3, Original_PVP4, Original_PVP5, Original_UdsCoef, Original_Coeficiente, Original_Indice_Coeficiente, Original_Lote, Original_Articulo_Trazabilidad, Original_Uds_Lote_Trazabilidad, Original_Articulo_NSerie, Original_Articulo_TyC)
        End Function
    End Class
    
End Namespace
