Namespace DsRegularizacionesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Regularizaciones_LineasTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Regularizaciones_Lineas"
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Cod_Articulo", "Cod_Articulo")
            tableMapping.ColumnMappings.Add("Uds", "Uds")
            tableMapping.ColumnMappings.Add("Almacen", "Almacen")
            tableMapping.ColumnMappings.Add("Motivo", "Motivo")
            tableMapping.ColumnMappings.Add("Trasp_Comunicaciones", "Trasp_Comunicaciones")
            tableMapping.ColumnMappings.Add("Fecha_Trasp_Comunicaciones", "Fecha_Trasp_Comunicaciones")
            tableMapping.ColumnMappings.Add("PMC", "PMC")
            tableMapping.ColumnMappings.Add("UPC", "UPC")
            tableMapping.ColumnMappings.Add("UdsCoef", "UdsCoef")
            tableMapping.ColumnMappings.Add("Coeficiente", "Coeficiente")
            tableMapping.ColumnMappings.Add("Indice_Coeficiente", "Indice_Coeficiente")
            tableMapping.ColumnMappings.Add("Lote", "Lote")
            tableMapping.ColumnMappings.Add("Articulo_Trazabilidad", "Articulo_Trazabilidad")
            tableMapping.ColumnMappings.Add("Uds_Lote_Trazabilidad", "Uds_Lote_Trazabilidad")
            tableMapping.ColumnMappings.Add("Desglose", "Desglose")
            tableMapping.ColumnMappings.Add("Articulo_NSerie", "Articulo_NSerie")
            tableMapping.ColumnMappings.Add("N_Serie", "N_Serie")
            tableMapping.ColumnMappings.Add("Articulo_TyC", "Articulo_TyC")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Regularizaciones_Lineas] WHERE (([Fecha] = @Original_Fecha) AND (["& _ 
                "Linea] = @Original_Linea) AND ([Cod_Articulo] = @Original_Cod_Articulo) AND ([Ud"& _ 
                "s] = @Original_Uds) AND ([Almacen] = @Original_Almacen) AND ([Motivo] = @Origina"& _ 
                "l_Motivo) AND ([Trasp_Comunicaciones] = @Original_Trasp_Comunicaciones) AND ([Fe"& _ 
                "cha_Trasp_Comunicaciones] = @Original_Fecha_Trasp_Comunicaciones) AND ([PMC] = @"& _ 
                "Original_PMC) AND ([UPC] = @Original_UPC) AND ([UdsCoef] = @Original_UdsCoef) AN"& _ 
                "D ([Coeficiente] = @Original_Coeficiente) AND ([Indice_Coeficiente] = @Original_"& _ 
                "Indice_Coeficiente) AND ([Lote] = @Original_Lote) AND ([Articulo_Trazabilidad] ="& _ 
                " @Original_Articulo_Trazabilidad) AND ([Uds_Lote_Trazabilidad] = @Original_Uds_L"& _ 
                "ote_Trazabilidad) AND ([Desglose] = @Original_Desglose) AND ([Articulo_NSerie] ="& _ 
                " @Original_Articulo_NSerie) AND ([N_Serie] = @Original_N_Serie) AND ([Articulo_T"& _ 
                "yC] = @Original_Articulo_TyC))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Motivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Trasp_Comunicaciones", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UdsCoef", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UdsCoef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desglose", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "N_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Regularizaciones_Lineas] ([Fecha], [Linea], [Cod_Articulo], [Uds], ["& _ 
                "Almacen], [Motivo], [Trasp_Comunicaciones], [Fecha_Trasp_Comunicaciones], [PMC],"& _ 
                " [UPC], [UdsCoef], [Coeficiente], [Indice_Coeficiente], [Lote], [Articulo_Trazabi"& _ 
                "lidad], [Uds_Lote_Trazabilidad], [Desglose], [Articulo_NSerie], [N_Serie], [Arti"& _ 
                "culo_TyC]) VALUES (@Fecha, @Linea, @Cod_Articulo, @Uds, @Almacen, @Motivo, @Tras"& _ 
                "p_Comunicaciones, @Fecha_Trasp_Comunicaciones, @PMC, @UPC, @UdsCoef, @Coeficient"& _ 
                "e, @Indice_Coeficiente, @Lote, @Articulo_Trazabilidad, @Uds_Lote_Trazabilidad, @"& _ 
                "Desglose, @Articulo_NSerie, @N_Serie, @Articulo_TyC);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Fecha, Linea"& _ 
                ", Cod_Articulo, Uds, Almacen, Motivo, Trasp_Comunicaciones, Fecha_Trasp_Comunica"& _ 
                "ciones, PMC, UPC, UdsCoef, Coeficiente, Indice_Coeficiente, Lote, Articulo_Trazab"& _ 
                "ilidad, Uds_Lote_Trazabilidad, Desglose, Articulo_NSerie, N_Serie, Articulo_TyC "& _ 
                "FROM Regularizaciones_Lineas WHERE (Fecha = @Fecha) AND (Linea = @Linea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Motivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Trasp_Comunicaciones", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UdsCoef", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UdsCoef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desglose", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "N_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Regularizaciones_Lineas] SET [Fecha] = @Fecha, [Linea] = @Linea, [Cod_Art"& _ 
                "iculo] = @Cod_Articulo, [Uds] = @Uds, [Almacen] = @Almacen, [Motivo] = @Motivo, "& _ 
                "[Trasp_Comunicaciones] = @Trasp_Comunicaciones, [Fecha_Trasp_Comunicaciones] = @"& _ 
                "Fecha_Trasp_Comunicaciones, [PMC] = @PMC, [UPC] = @UPC, [UdsCoef] = @UdsCoef, [C"& _ 
                "oeficiente] = @Coeficiente, [Indice_Coeficiente] = @Indice_Coeficiente, [Lote] ="& _ 
                " @Lote, [Articulo_Trazabilidad] = @Articulo_Trazabilidad, [Uds_Lote_Trazabilidad"& _ 
                "] = @Uds_Lote_Trazabilidad, [Desglose] = @Desglose, [Articulo_NSerie] = @Articulo"& _ 
                "_NSerie, [N_Serie] = @N_Serie, [Articulo_TyC] = @Articulo_TyC WHERE (([Fecha] = "& _ 
                "@Original_Fecha) AND ([Linea] = @Original_Linea) AND ([Cod_Articulo] = @Original"& _ 
                "_Cod_Articulo) AND ([Uds] = @Original_Uds) AND ([Almacen] = @Original_Almacen) A"& _ 
                "ND ([Motivo] = @Original_Motivo) AND ([Trasp_Comunicaciones] = @Original_Trasp_C"& _ 
                "omunicaciones) AND ([Fecha_Trasp_Comunicaciones] = @Original_Fecha_Trasp_Comunic"& _ 
                "aciones) AND ([PMC] = @Original_PMC) AND ([UPC] = @Original_UPC) AND ([UdsCoef]"& _ 
                " = @Original_UdsCoef) AND ([Coeficiente] = @Original_Coeficiente) AND ([Indice_C"& _ 
                "oeficiente] = @Original_Indice_Coeficiente) AND ([Lote] = @Original_Lote) AND (["& _ 
                "Articulo_Trazabilidad] = @Original_Articulo_Trazabilidad) AND ([Uds_Lote_Trazabi"& _ 
                "lidad] = @Original_Uds_Lote_Trazabilidad) AND ([Desglose] = @Original_Desglose) "& _ 
                "AND ([Articulo_NSerie] = @Original_Articulo_NSerie) AND ([N_Serie] = @Original_N"& _ 
                "_Serie) AND ([Articulo_TyC] = @Original_Articulo_TyC));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Fecha, Lin"& _ 
                "ea, Cod_Articulo, Uds, Almacen, Motivo, Trasp_Comunicaciones, Fecha_Trasp_Comuni"& _ 
                "caciones, PMC, UPC, UdsCoef, Coeficiente, Indice_Coeficiente, Lote, Articulo_Traz"& _ 
                "abilidad, Uds_Lote_Trazabilidad, Desglose, Articulo_NSerie, N_Serie, Articulo_Ty"& _ 
                "C FROM Regularizaciones_Lineas WHERE (Fecha = @Fecha) AND (Linea = @Linea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Motivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Trasp_Comunicaciones", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UdsCoef", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UdsCoef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desglose", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@N_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "N_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Motivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trasp_Comunicaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Trasp_Comunicaciones", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Trasp_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UdsCoef", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UdsCoef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desglose", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_N_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "N_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_StocksConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Fecha, Linea, Cod_Articulo, Uds, Almacen, Motivo, Trasp_Comunicaciones, Fe"& _ 
                "cha_Trasp_Comunicaciones, PMC, UPC, UdsCoef, Coeficiente, Indice_Coeficiente, Lo"& _ 
                "te, Articulo_Trazabilidad, Uds_Lote_Trazabilidad, Desglose, Articulo_NSerie, N_S"& _ 
                "erie, Articulo_TyC FROM Regularizaciones_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsRegularizaciones.Regularizaciones_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsRegularizaciones.Regularizaciones_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsRegularizaciones.Regularizaciones_LineasDataTable = New DsRegularizaciones.Regularizaciones_LineasDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsRegularizaciones.Regularizaciones_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsRegularizaciones) As Integer
            Return Me.Adapter.Update(dataSet, "Regularizaciones_Lineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Cod_Articulo As Decimal, ByVal Original_Uds As Decimal, ByVal Original_Almacen As Decimal, ByVal Original_Motivo As Decimal, ByVal Original_Trasp_Comunicaciones As Boolean, ByVal Original_Fecha_Trasp_Comunicaciones As Date, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_UdsCoef As Decimal, ByVal Original_Coeficiente As Decimal, ByVal Original_Indice_Coeficiente As Decimal, ByVal Original_Lote As String, ByVal Original_Articulo_Trazabilidad As Boolean, ByVal Original_Uds_Lote_Trazabilidad As Decimal, ByVal Original_Desglose As Boolean, ByVal Original_Articulo_NSerie As Boolean, ByVal Original_N_Serie As String, ByVal Original_Articulo_TyC As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Cod_Articulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Uds,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Almacen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Motivo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Trasp_Comunicaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Fecha_Trasp_Comunicaciones,Date)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PMC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_UPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_UdsCoef,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Coeficiente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Indice_Coeficiente,Decimal)
            If (Original_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Lote,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Articulo_Trazabilidad,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Desglose,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Articulo_NSerie,Boolean)
            If (Original_N_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_N_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_N_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Articulo_TyC,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Cod_Articulo As Decimal, ByVal Uds As Decimal, ByVal Almacen As Decimal, ByVal Motivo As Decimal, ByVal Trasp_Comunicaciones As Boolean, ByVal Fecha_Trasp_Comunicaciones As Date, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal UdsCoef As Decimal, ByVal Coeficiente As Decimal, ByVal Indice_Coeficiente As Decimal, ByVal Lote As String, ByVal Articulo_Trazabilidad As Boolean, ByVal Uds_Lote_Trazabilidad As Decimal, ByVal Desglose As Boolean, ByVal Articulo_NSerie As Boolean, ByVal N_Serie As String, ByVal Articulo_TyC As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Cod_Articulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Almacen,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Motivo,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Trasp_Comunicaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Fecha_Trasp_Comunicaciones,Date)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(UdsCoef,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Coeficiente,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Indice_Coeficiente,Decimal)
            If (Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Lote,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Articulo_Trazabilidad,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Desglose,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Articulo_NSerie,Boolean)
            If (N_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("N_Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(N_Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Articulo_TyC,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Cod_Articulo As Decimal, ByVal Uds As Decimal, ByVal Almacen As Decimal, ByVal Motivo As Decimal, ByVal Trasp_Comunicaciones As Boolean, ByVal Fecha_Trasp_Comunicaciones As Date, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal UdsCoef As Decimal, ByVal Coeficiente As Decimal, ByVal Indice_Coeficiente As Decimal, ByVal Lote As String, ByVal Articulo_Trazabilidad As Boolean, ByVal Uds_Lote_Trazabilidad As Decimal, ByVal Desglose As Boolean, ByVal Articulo_NSerie As Boolean, ByVal N_Serie As String, ByVal Articulo_TyC As Boolean, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Cod_Articulo As Decimal, ByVal Original_Uds As Decimal, ByVal Original_Almacen As Decimal, ByVal Original_Motivo As Decimal, ByVal Original_Trasp_Comunicaciones As Boolean, ByVal Original_Fecha_Trasp_Comunicaciones As Date, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_UdsCoef As Decimal, ByVal Original_Coeficiente As Decimal, ByVal Original_Indice_Coeficiente As Decimal, ByVal Original_Lote As String, ByVal Original_Articulo_Trazabilidad As Boolean, ByVal Original_Uds_Lote_Trazabilidad As Decimal, ByVal Original_Desglose As Boolean, ByVal Original_Articulo_NSerie As Boolean, ByVal Original_N_Serie As String, ByVal Original_Articulo_TyC As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cod_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Motivo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Trasp_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Fecha_Trasp_Comunicaciones,Date)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(UdsCoef,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Coeficiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Indice_Coeficiente,Decimal)
            If (Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Lote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Articulo_Trazabilidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Desglose,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Articulo_NSerie,Boolean)
            If (N_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("N_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(N_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Articulo_TyC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Cod_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Motivo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Trasp_Comunicaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Fecha_Trasp_Comunicaciones,Date)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_UdsCoef,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Coeficiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Indice_Coeficiente,Decimal)
            If (Original_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Lote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Articulo_Trazabilidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Desglose,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Articulo_NSerie,Boolean)
            If (Original_N_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_N_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_N_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Articulo_TyC,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Cod_Articulo As Decimal, ByVal Uds As Decimal, ByVal Almacen As Decimal, ByVal Motivo As Decimal, ByVal Trasp_Comunicaciones As Boolean, ByVal Fecha_Trasp_Comunicaciones As Date, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal UdsCoef As Decimal, ByVal Coeficiente As Decimal, ByVal Indice_Coeficiente As Decimal, ByVal Lote As String, ByVal Articulo_Trazabilidad As Boolean, ByVal Uds_Lote_Trazabilidad As Decimal, ByVal Desglose As Boolean, ByVal Articulo_NSerie As Boolean, ByVal N_Serie As String, ByVal Articulo_TyC As Boolean, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Cod_Articulo As Decimal, ByVal Original_Uds As Decimal, ByVal Original_Almacen As Decimal, ByVal Original_Motivo As Decimal, ByVal Original_Trasp_Comunicaciones As Boolean, ByVal Original_Fecha_Trasp_Comunicaciones As Date, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_UdsCoef As Decimal, ByVal Original_Coeficiente As Decimal, ByVal Original_Indice_Coeficiente As Decimal, ByVal Original_Lote As String, ByVal Original_Articulo_Trazabilidad As Boolean, ByVal Original_Uds_Lote_Trazabilidad As Decimal, ByVal Original_Desglose As Boolean, ByVal Original_Articulo_NSerie As Boolean, ByVal Original_N_Serie As String, ByVal Original_Articulo_TyC As Boolean) As Integer
            Return Me.Update(Original_Fecha, Original_Linea, Cod_Articulo, Uds, Almacen, Motivo, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones, PMC, UPC, UdsCoef, Coeficiente, Indice_Coeficiente, Lote, Articulo_Trazabilidad, Uds_Lote_Trazabilidad, Desglose, Articulo_NSerie, N_Serie, Articulo_TyC, Original_Fecha, Original_Linea, Original_Cod_Articulo, Original_Uds, Original_Almacen, Original_Motivo, Original_Trasp_Comunicaciones, Original_Fecha_Trasp_Comunicaciones, Original_PMC, Original_UPC, Original_UdsCoef, Original_Coeficiente, Original_Indice_Coeficiente, Original_Lote, Original_Articulo_Trazabilidad, Original_Uds_Lote_Trazabilidad, Original_Desglose, Original_Articulo_NSerie, Original_N_Serie, Original_Articulo_TyC)
        End Function
    End Class
    
End Namespace
