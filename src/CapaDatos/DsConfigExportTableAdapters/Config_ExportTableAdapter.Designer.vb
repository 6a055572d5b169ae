Option Strict Off
Option Explicit On

Namespace DsConfigExportTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_ExportTableAdapter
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
            tableMapping.DataSetTable = "Config_Export"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Term_ini", "Term_ini")
            tableMapping.ColumnMappings.Add("Term_fin", "Term_fin")
            tableMapping.ColumnMappings.Add("Prefijo", "Prefijo")
            tableMapping.ColumnMappings.Add("Ruta", "Ruta")
            tableMapping.ColumnMappings.Add("TB", "TB")
            tableMapping.ColumnMappings.Add("TM", "TM")
            tableMapping.ColumnMappings.Add("FM", "FM")
            tableMapping.ColumnMappings.Add("FA", "FA")
            tableMapping.ColumnMappings.Add("FR", "FR")
            tableMapping.ColumnMappings.Add("AL", "AL")
            tableMapping.ColumnMappings.Add("OD11", "OD11")
            tableMapping.ColumnMappings.Add("OD12", "OD12")
            tableMapping.ColumnMappings.Add("OD13", "OD13")
            tableMapping.ColumnMappings.Add("OD14", "OD14")
            tableMapping.ColumnMappings.Add("OD15", "OD15")
            tableMapping.ColumnMappings.Add("TipoExport", "TipoExport")
            tableMapping.ColumnMappings.Add("Clientes", "Clientes")
            tableMapping.ColumnMappings.Add("ClientesSDO", "ClientesSDO")
            tableMapping.ColumnMappings.Add("Articulos", "Articulos")
            tableMapping.ColumnMappings.Add("Albaranes_Compra", "Albaranes_Compra")
            tableMapping.ColumnMappings.Add("Facturas_Compra", "Facturas_Compra")
            tableMapping.ColumnMappings.Add("Proveedores", "Proveedores")
            tableMapping.ColumnMappings.Add("Departamentos", "Departamentos")
            tableMapping.ColumnMappings.Add("Familias", "Familias")
            tableMapping.ColumnMappings.Add("Subfamilias", "Subfamilias")
            tableMapping.ColumnMappings.Add("Codigos_Alternativos", "Codigos_Alternativos")
            tableMapping.ColumnMappings.Add("OD16", "OD16")
            tableMapping.ColumnMappings.Add("OD17", "OD17")
            tableMapping.ColumnMappings.Add("OD18", "OD18")
            tableMapping.ColumnMappings.Add("OD19", "OD19")
            tableMapping.ColumnMappings.Add("OD20", "OD20")
            tableMapping.ColumnMappings.Add("Puntos", "Puntos")
            tableMapping.ColumnMappings.Add("CaracterSeparadorTXT", "CaracterSeparadorTXT")
            tableMapping.ColumnMappings.Add("Albaranes_Venta", "Albaranes_Venta")
            tableMapping.ColumnMappings.Add("Facturas_Venta", "Facturas_Venta")
            tableMapping.ColumnMappings.Add("IncluirSerie", "IncluirSerie")
            tableMapping.ColumnMappings.Add("Regularizaciones", "Regularizaciones")
            tableMapping.ColumnMappings.Add("SubLineas_Documentos", "SubLineas_Documentos")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_Export] WHERE (([Codigo] = @Original_Codigo) AND ([Descripc"& _ 
                "ion] = @Original_Descripcion) AND ([Term_ini] = @Original_Term_ini) AND ([Term_"& _ 
                "fin] = @Original_Term_fin) AND ([Prefijo] = @Original_Prefijo) AND ([Ruta] = @O"& _ 
                "riginal_Ruta) AND ([TB] = @Original_TB) AND ([TM] = @Original_TM) AND ([FM] = @O"& _ 
                "riginal_FM) AND ([FA] = @Original_FA) AND ([FR] = @Original_FR) AND ([AL] = @Ori"& _ 
                "ginal_AL) AND ([OD11] = @Original_OD11) AND ([OD12] = @Original_OD12) AND ([OD1"& _ 
                "3] = @Original_OD13) AND ([OD14] = @Original_OD14) AND ([OD15] = @Original_OD15)"& _ 
                " AND ([TipoExport] = @Original_TipoExport) AND ([Albaranes_Compra] = @Original_A"& _ 
                "lbaranes_Compra) AND ([Articulos] = @Original_Articulos) AND ([Clientes] = @Orig"& _ 
                "inal_Clientes) AND ([ClientesSDO] = @Original_ClientesSDO) AND ([Codigos_Altern"& _ 
                "ativos] = @Original_Codigos_Alternativos) AND ([Departamentos] = @Original_Depar"& _ 
                "tamentos) AND ([Facturas_Compra] = @Original_Facturas_Compra) AND ([Familias] ="& _ 
                " @Original_Familias) AND ([OD16] = @Original_OD16) AND ([OD17] = @Original_OD17)"& _ 
                " AND ([OD18] = @Original_OD18) AND ([OD19] = @Original_OD19) AND ([OD20] = @Orig"& _ 
                "inal_OD20) AND ([Proveedores] = @Original_Proveedores) AND ([Subfamilias] = @Ori"& _ 
                "ginal_Subfamilias) AND ([Puntos] = @Original_Puntos) AND ([CaracterSeparadorTXT]"& _ 
                " = @Original_CaracterSeparadorTXT) AND ([Albaranes_Venta] = @Original_Albaranes"& _ 
                "_Venta) AND ([Facturas_Venta] = @Original_Facturas_Venta) AND ([IncluirSerie] ="& _ 
                " @Original_IncluirSerie) AND ([Regularizaciones] = @Original_Regularizaciones) A"& _ 
                "ND ([SubLineas_Documentos] = @Original_SubLineas_Documentos))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Term_ini", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Term_ini", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Term_fin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Term_fin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Prefijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prefijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TB", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FA", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD11", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD14", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD15", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoExport", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoExport", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Albaranes_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClientesSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientesSDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigos_Alternativos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigos_Alternativos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Familias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Familias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD16", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD20", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Proveedores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proveedores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Subfamilias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subfamilias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CaracterSeparadorTXT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CaracterSeparadorTXT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Albaranes_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncluirSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncluirSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regularizaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regularizaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubLineas_Documentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubLineas_Documentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_Export] ([Codigo], [Descripcion], [Term_ini], [Term_fin], [P"& _ 
                "refijo], [Ruta], [TB], [TM], [FM], [FA], [FR], [AL], [OD11], [OD12], [OD13], [OD"& _ 
                "14], [OD15], [TipoExport], [Albaranes_Compra], [Articulos], [Clientes], [ClientesS"& _ 
                "DO], [Codigos_Alternativos], [Departamentos], [Facturas_Compra], [Familias], [OD"& _ 
                "16], [OD17], [OD18], [OD19], [OD20], [Proveedores], [Subfamilias], [Puntos], [Ca"& _ 
                "racterSeparadorTXT], [Albaranes_Venta], [Facturas_Venta], [IncluirSerie], [Regula"& _ 
                "rizaciones], [SubLineas_Documentos]) VALUES (@Codigo, @Descripcion, @Term_ini, @"& _ 
                "Term_fin, @Prefijo, @Ruta, @TB, @TM, @FM, @FA, @FR, @AL, @OD11, @OD12, @OD13, @"& _ 
                "OD14, @OD15, @TipoExport, @Albaranes_Compra, @Articulos, @Clientes, @ClientesSDO"& _ 
                ", @Codigos_Alternativos, @Departamentos, @Facturas_Compra, @Familias, @OD16, @OD"& _ 
                "17, @OD18, @OD19, @OD20, @Proveedores, @Subfamilias, @Puntos, @CaracterSeparador"& _ 
                "TXT, @Albaranes_Venta, @Facturas_Venta, @IncluirSerie, @Regularizaciones, @SubLi"& _ 
                "neas_Documentos);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Term_in"& _ 
                "i, Term_fin, Prefijo, Ruta, TB, TM, FM, FA, FR, AL, OD11, OD12, OD13, OD14, OD15"& _ 
                ", TipoExport, Albaranes_Compra, Articulos, Clientes, ClientesSDO, Codigos_Altern"& _ 
                "ativos, Departamentos, Facturas_Compra, Familias, OD16, OD17, OD18, OD19, OD20, "& _ 
                "Proveedores, Subfamilias, Puntos, CaracterSeparadorTXT, Albaranes_Venta, Facturas"& _ 
                "_Venta, IncluirSerie, Regularizaciones, SubLineas_Documentos FROM Config_Export "& _ 
                "WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Term_ini", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Term_ini", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Term_fin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Term_fin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prefijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prefijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TB", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FA", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD11", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD14", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD15", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoExport", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoExport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Albaranes_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientesSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientesSDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigos_Alternativos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigos_Alternativos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Familias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Familias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD16", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD20", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Proveedores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proveedores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subfamilias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subfamilias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CaracterSeparadorTXT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CaracterSeparadorTXT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Albaranes_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncluirSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncluirSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regularizaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regularizaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubLineas_Documentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubLineas_Documentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_Export] SET [Codigo] = @Codigo, [Descripcion] = @Descripcion, [Te"& _ 
                "rm_ini] = @Term_ini, [Term_fin] = @Term_fin, [Prefijo] = @Prefijo, [Ruta] = @Rut"& _ 
                "a, [TB] = @TB, [TM] = @TM, [FM] = @FM, [FA] = @FA, [FR] = @FR, [AL] = @AL, [OD11"& _ 
                "] = @OD11, [OD12] = @OD12, [OD13] = @OD13, [OD14] = @OD14, [OD15] = @OD15, [Tipo"& _ 
                "Export] = @TipoExport, [Albaranes_Compra] = @Albaranes_Compra, [Articulos] = @Ar"& _ 
                "ticulos, [Clientes] = @Clientes, [ClientesSDO] = @ClientesSDO, [Codigos_Alternat"& _ 
                "ivos] = @Codigos_Alternativos, [Departamentos] = @Departamentos, [Facturas_Compr"& _ 
                "a] = @Facturas_Compra, [Familias] = @Familias, [OD16] = @OD16, [OD17] = @OD17, ["& _ 
                "OD18] = @OD18, [OD19] = @OD19, [OD20] = @OD20, [Proveedores] = @Proveedores, [Su"& _ 
                "bfamilias] = @Subfamilias, [Puntos] = @Puntos, [CaracterSeparadorTXT] = @Caracter"& _ 
                "SeparadorTXT, [Albaranes_Venta] = @Albaranes_Venta, [Facturas_Venta] = @Facturas"& _ 
                "_Venta, [IncluirSerie] = @IncluirSerie, [Regularizaciones] = @Regularizaciones, "& _ 
                "[SubLineas_Documentos] = @SubLineas_Documentos WHERE (([Codigo] = @Original_Codig"& _ 
                "o) AND ([Descripcion] = @Original_Descripcion) AND ([Term_ini] = @Original_Term_"& _ 
                "ini) AND ([Term_fin] = @Original_Term_fin) AND ([Prefijo] = @Original_Prefijo) A"& _ 
                "ND ([Ruta] = @Original_Ruta) AND ([TB] = @Original_TB) AND ([TM] = @Original_TM)"& _ 
                " AND ([FM] = @Original_FM) AND ([FA] = @Original_FA) AND ([FR] = @Original_FR) A"& _ 
                "ND ([AL] = @Original_AL) AND ([OD11] = @Original_OD11) AND ([OD12] = @Original_O"& _ 
                "D12) AND ([OD13] = @Original_OD13) AND ([OD14] = @Original_OD14) AND ([OD15] = @O"& _ 
                "riginal_OD15) AND ([TipoExport] = @Original_TipoExport) AND ([Albaranes_Compra] "& _ 
                "= @Original_Albaranes_Compra) AND ([Articulos] = @Original_Articulos) AND ([Clie"& _ 
                "ntes] = @Original_Clientes) AND ([ClientesSDO] = @Original_ClientesSDO) AND ([Co"& _ 
                "digos_Alternativos] = @Original_Codigos_Alternativos) AND ([Departamentos] = @Or"& _ 
                "iginal_Departamentos) AND ([Facturas_Compra] = @Original_Facturas_Compra) AND (["& _ 
                "Familias] = @Original_Familias) AND ([OD16] = @Original_OD16) AND ([OD17] = @Orig"& _ 
                "inal_OD17) AND ([OD18] = @Original_OD18) AND ([OD19] = @Original_OD19) AND ([OD2"& _ 
                "0] = @Original_OD20) AND ([Proveedores] = @Original_Proveedores) AND ([Subfamili"& _ 
                "as] = @Original_Subfamilias) AND ([Puntos] = @Original_Puntos) AND ([CaracterSep"& _ 
                "aradorTXT] = @Original_CaracterSeparadorTXT) AND ([Albaranes_Venta] = @Original_"& _ 
                "Albaranes_Venta) AND ([Facturas_Venta] = @Original_Facturas_Venta) AND ([Incluir"& _ 
                "Serie] = @Original_IncluirSerie) AND ([Regularizaciones] = @Original_Regularizac"& _ 
                "iones) AND ([SubLineas_Documentos] = @Original_SubLineas_Documentos));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "Codigo, Descripcion, Term_ini, Term_fin, Prefijo, Ruta, TB, TM, FM, FA, FR, AL, "& _ 
                "OD11, OD12, OD13, OD14, OD15, TipoExport, Albaranes_Compra, Articulos, Clientes,"& _ 
                " ClientesSDO, Codigos_Alternativos, Departamentos, Facturas_Compra, Familias, OD"& _ 
                "16, OD17, OD18, OD19, OD20, Proveedores, Subfamilias, Puntos, CaracterSeparadorTX"& _ 
                "T, Albaranes_Venta, Facturas_Venta, IncluirSerie, Regularizaciones, SubLineas_Doc"& _ 
                "umentos FROM Config_Export WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Term_ini", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Term_ini", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Term_fin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Term_fin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Prefijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prefijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TB", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FA", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD11", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD14", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD15", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoExport", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoExport", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Albaranes_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Clientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientesSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientesSDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigos_Alternativos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigos_Alternativos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Departamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Familias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Familias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD16", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OD20", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Proveedores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proveedores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subfamilias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subfamilias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CaracterSeparadorTXT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CaracterSeparadorTXT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Albaranes_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncluirSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncluirSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Regularizaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regularizaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubLineas_Documentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubLineas_Documentos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Term_ini", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Term_ini", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Term_fin", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Term_fin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Prefijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Prefijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TB", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TB", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FA", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD11", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD14", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD15", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoExport", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoExport", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Albaranes_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Clientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Clientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClientesSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientesSDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigos_Alternativos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigos_Alternativos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Departamentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Departamentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Familias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Familias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD16", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OD20", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OD20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Proveedores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proveedores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Subfamilias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subfamilias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CaracterSeparadorTXT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CaracterSeparadorTXT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Albaranes_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturas_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IncluirSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncluirSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Regularizaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Regularizaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubLineas_Documentos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubLineas_Documentos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, Term_ini, Term_fin, Prefijo, Ruta, TB, TM, F"& _ 
                "M, FA, FR, AL, OD11, OD12, OD13, OD14, OD15, TipoExport, Albaranes_Compra, Artic"& _ 
                "ulos, Clientes, ClientesSDO, Codigos_Alternativos, Departamentos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "                         Facturas_Compra, Familias, OD16, OD17, OD18, OD19, OD20, Proveedor"& _ 
                "es, Subfamilias, Puntos, CaracterSeparadorTXT, Albaranes_Venta, Facturas_Venta, I"& _ 
                "ncluirSerie, Regularizaciones, SubLineas_Documentos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     "& _ 
                "       Config_Export"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigExport.Config_ExportDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigExport.Config_ExportDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigExport.Config_ExportDataTable = New DsConfigExport.Config_ExportDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigExport.Config_ExportDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigExport) As Integer
            Return Me.Adapter.Update(dataSet, "Config_Export")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Term_ini As Decimal, ByVal Original_Term_fin As Decimal, ByVal Original_Prefijo As String, ByVal Original_Ruta As String, ByVal Original_TB As Boolean, ByVal Original_TM As Boolean, ByVal Original_FM As Boolean, ByVal Original_FA As Boolean, ByVal Original_FR As Boolean, ByVal Original_AL As Boolean, ByVal Original_OD11 As Boolean, ByVal Original_OD12 As Boolean, ByVal Original_OD13 As Boolean, ByVal Original_OD14 As Boolean, ByVal Original_OD15 As Boolean, ByVal Original_TipoExport As Decimal, ByVal Original_Albaranes_Compra As Boolean, ByVal Original_Articulos As Boolean, ByVal Original_Clientes As Boolean, ByVal Original_ClientesSDO As Boolean, ByVal Original_Codigos_Alternativos As Boolean, ByVal Original_Departamentos As Boolean, ByVal Original_Facturas_Compra As Boolean, ByVal Original_Familias As Boolean, ByVal Original_OD16 As Boolean, ByVal Original_OD17 As Boolean, ByVal Original_OD18 As Boolean, ByVal Original_OD19 As Boolean, ByVal Original_OD20 As Boolean, ByVal Original_Proveedores As Boolean, ByVal Original_Subfamilias As Boolean, ByVal Original_Puntos As Boolean, ByVal Original_CaracterSeparadorTXT As String, ByVal Original_Albaranes_Venta As Boolean, ByVal Original_Facturas_Venta As Boolean, ByVal Original_IncluirSerie As Boolean, ByVal Original_Regularizaciones As Boolean, ByVal Original_SubLineas_Documentos As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Term_ini,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Term_fin,Decimal)
            If (Original_Prefijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Prefijo")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Prefijo,String)
            End If
            If (Original_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Ruta,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_TB,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_TM,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_FM,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_FA,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_FR,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_AL,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_OD11,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_OD12,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_OD13,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_OD14,Boolean)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_OD15,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_TipoExport,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Albaranes_Compra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Articulos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Clientes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_ClientesSDO,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Codigos_Alternativos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Departamentos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Facturas_Compra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Familias,Boolean)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_OD16,Boolean)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_OD17,Boolean)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_OD18,Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_OD19,Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_OD20,Boolean)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Proveedores,Boolean)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Subfamilias,Boolean)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Puntos,Boolean)
            If (Original_CaracterSeparadorTXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CaracterSeparadorTXT")
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_CaracterSeparadorTXT,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Albaranes_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Facturas_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_IncluirSerie,Boolean)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Regularizaciones,Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_SubLineas_Documentos,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Term_ini As Decimal, ByVal Term_fin As Decimal, ByVal Prefijo As String, ByVal Ruta As String, ByVal TB As Boolean, ByVal TM As Boolean, ByVal FM As Boolean, ByVal FA As Boolean, ByVal FR As Boolean, ByVal AL As Boolean, ByVal OD11 As Boolean, ByVal OD12 As Boolean, ByVal OD13 As Boolean, ByVal OD14 As Boolean, ByVal OD15 As Boolean, ByVal TipoExport As Decimal, ByVal Albaranes_Compra As Boolean, ByVal Articulos As Boolean, ByVal Clientes As Boolean, ByVal ClientesSDO As Boolean, ByVal Codigos_Alternativos As Boolean, ByVal Departamentos As Boolean, ByVal Facturas_Compra As Boolean, ByVal Familias As Boolean, ByVal OD16 As Boolean, ByVal OD17 As Boolean, ByVal OD18 As Boolean, ByVal OD19 As Boolean, ByVal OD20 As Boolean, ByVal Proveedores As Boolean, ByVal Subfamilias As Boolean, ByVal Puntos As Boolean, ByVal CaracterSeparadorTXT As String, ByVal Albaranes_Venta As Boolean, ByVal Facturas_Venta As Boolean, ByVal IncluirSerie As Boolean, ByVal Regularizaciones As Boolean, ByVal SubLineas_Documentos As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Term_ini,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Term_fin,Decimal)
            If (Prefijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Prefijo")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Prefijo,String)
            End If
            If (Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Ruta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(TB,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(TM,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(FM,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(FA,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(FR,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(AL,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(OD11,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(OD12,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(OD13,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(OD14,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(OD15,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(TipoExport,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Albaranes_Compra,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Articulos,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Clientes,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(ClientesSDO,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Codigos_Alternativos,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Departamentos,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Facturas_Compra,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Familias,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(OD16,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(OD17,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(OD18,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(OD19,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(OD20,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Proveedores,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Subfamilias,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Puntos,Boolean)
            If (CaracterSeparadorTXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CaracterSeparadorTXT")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CaracterSeparadorTXT,String)
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Albaranes_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Facturas_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(IncluirSerie,Boolean)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Regularizaciones,Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(SubLineas_Documentos,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Term_ini As Decimal, ByVal Term_fin As Decimal, ByVal Prefijo As String, ByVal Ruta As String, ByVal TB As Boolean, ByVal TM As Boolean, ByVal FM As Boolean, ByVal FA As Boolean, ByVal FR As Boolean, ByVal AL As Boolean, ByVal OD11 As Boolean, ByVal OD12 As Boolean, ByVal OD13 As Boolean, ByVal OD14 As Boolean, ByVal OD15 As Boolean, ByVal TipoExport As Decimal, ByVal Albaranes_Compra As Boolean, ByVal Articulos As Boolean, ByVal Clientes As Boolean, ByVal ClientesSDO As Boolean, ByVal Codigos_Alternativos As Boolean, ByVal Departamentos As Boolean, ByVal Facturas_Compra As Boolean, ByVal Familias As Boolean, ByVal OD16 As Boolean, ByVal OD17 As Boolean, ByVal OD18 As Boolean, ByVal OD19 As Boolean, ByVal OD20 As Boolean, ByVal Proveedores As Boolean, ByVal Subfamilias As Boolean, ByVal Puntos As Boolean, ByVal CaracterSeparadorTXT As String, ByVal Albaranes_Venta As Boolean, ByVal Facturas_Venta As Boolean, ByVal IncluirSerie As Boolean, ByVal Regularizaciones As Boolean, ByVal SubLineas_Documentos As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Term_ini As Decimal, ByVal Original_Term_fin As Decimal, ByVal Original_Prefijo As String, ByVal Original_Ruta As String, ByVal Original_TB As Boolean, ByVal Original_TM As Boolean, ByVal Original_FM As Boolean, ByVal Original_FA As Boolean, ByVal Original_FR As Boolean, ByVal Original_AL As Boolean, ByVal Original_OD11 As Boolean, ByVal Original_OD12 As Boolean, ByVal Original_OD13 As Boolean, ByVal Original_OD14 As Boolean, ByVal Original_OD15 As Boolean, ByVal Original_TipoExport As Decimal, ByVal Original_Albaranes_Compra As Boolean, ByVal Original_Articulos As Boolean, ByVal Original_Clientes As Boolean, ByVal Original_ClientesSDO As Boolean, ByVal Original_Codigos_Alternativos As Boolean, ByVal Original_Departamentos As Boolean, ByVal Original_Facturas_Compra As Boolean, ByVal Original_Familias As Boolean, ByVal Original_OD16 As Boolean, ByVal Original_OD17 As Boolean, ByVal Original_OD18 As Boolean, ByVal Original_OD19 As Boolean, ByVal Original_OD20 As Boolean, ByVal Original_Proveedores As Boolean, ByVal Original_Subfamilias As Boolean, ByVal Original_Puntos As Boolean, ByVal Original_CaracterSeparadorTXT As String, ByVal Original_Albaranes_Venta As Boolean, ByVal Original_Facturas_Venta As Boolean, ByVal Original_IncluirSerie As Boolean, ByVal Original_Regularizaciones As Boolean, ByVal Original_SubLineas_Documentos As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Term_ini,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Term_fin,Decimal)
            If (Prefijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Prefijo")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Prefijo,String)
            End If
            If (Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Ruta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(TB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(TM,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(FM,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FA,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(FR,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(AL,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(OD11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(OD12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(OD13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(OD14,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(OD15,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(TipoExport,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Albaranes_Compra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Clientes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ClientesSDO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Codigos_Alternativos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Departamentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Facturas_Compra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Familias,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(OD16,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(OD17,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(OD18,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(OD19,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(OD20,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Proveedores,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Subfamilias,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Puntos,Boolean)
            If (CaracterSeparadorTXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CaracterSeparadorTXT")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CaracterSeparadorTXT,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Albaranes_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Facturas_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(IncluirSerie,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Regularizaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(SubLineas_Documentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Term_ini,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Term_fin,Decimal)
            If (Original_Prefijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Prefijo")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Prefijo,String)
            End If
            If (Original_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Ruta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_TB,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_TM,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_FM,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_FA,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_FR,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_AL,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_OD11,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_OD12,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_OD13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_OD14,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_OD15,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_TipoExport,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Albaranes_Compra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Articulos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Clientes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_ClientesSDO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Codigos_Alternativos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Departamentos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Facturas_Compra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Familias,Boolean)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_OD16,Boolean)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_OD17,Boolean)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_OD18,Boolean)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_OD19,Boolean)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_OD20,Boolean)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Proveedores,Boolean)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Subfamilias,Boolean)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Puntos,Boolean)
            If (Original_CaracterSeparadorTXT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CaracterSeparadorTXT")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_CaracterSeparadorTXT,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Albaranes_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Facturas_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_IncluirSerie,Boolean)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Regularizaciones,Boolean)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_SubLineas_Documentos,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Term_ini As Decimal, ByVal Term_fin As Decimal, ByVal Prefijo As String, ByVal Ruta As String, ByVal TB As Boolean, ByVal TM As Boolean, ByVal FM As Boolean, ByVal FA As Boolean, ByVal FR As Boolean, ByVal AL As Boolean, ByVal OD11 As Boolean, ByVal OD12 As Boolean, ByVal OD13 As Boolean, ByVal OD14 As Boolean, ByVal OD15 As Boolean, ByVal TipoExport As Decimal, ByVal Albaranes_Compra As Boolean, ByVal Articulos As Boolean, ByVal Clientes As Boolean, ByVal ClientesSDO As Boolean, ByVal Codigos_Alternativos As Boolean, ByVal Departamentos As Boolean, ByVal Facturas_Compra As Boolean, ByVal Familias As Boolean, ByVal OD16 As Boolean, ByVal OD17 As Boolean, ByVal OD18 As Boolean, ByVal OD19 As Boolean, ByVal OD20 As Boolean, ByVal Proveedores As Boolean, ByVal Subfamilias As Boolean, ByVal Puntos As Boolean, ByVal CaracterSeparadorTXT As String, ByVal Albaranes_Venta As Boolean, ByVal Facturas_Venta As Boolean, ByVal IncluirSerie As Boolean, ByVal Regularizaciones As Boolean, ByVal SubLineas_Documentos As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Term_ini As Decimal, ByVal Original_Term_fin As Decimal, ByVal Original_Prefijo As String, ByVal Original_Ruta As String, ByVal Original_TB As Boolean, ByVal Original_TM As Boolean, ByVal Original_FM As Boolean, ByVal Original_FA As Boolean, ByVal Original_FR As Boolean, ByVal Original_AL As Boolean, ByVal Original_OD11 As Boolean, ByVal Original_OD12 As Boolean, ByVal Original_OD13 As Boolean, ByVal Original_OD14 As Boolean, ByVal Original_OD15 As Boolean, ByVal Original_TipoExport As Decimal, ByVal Original_Albaranes_Compra As Boolean, ByVal Original_Articulos As Boolean, ByVal Original_Clientes As Boolean, ByVal Original_ClientesSDO As Boolean, ByVal Original_Codigos_Alternativos As Boolean, ByVal Original_Departamentos As Boolean, ByVal Original_Facturas_Compra As Boolean, ByVal Original_Familias As Boolean, ByVal Original_OD16 As Boolean, ByVal Original_OD17 As Boolean, ByVal Original_OD18 As Boolean, ByVal Original_OD19 As Boolean, ByVal Original_OD20 As Boolean, ByVal Original_Proveedores As Boolean, ByVal Original_Subfamilias As Boolean, ByVal Original_Puntos As Boolean, ByVal Original_CaracterSeparadorTXT As String, ByVal Original_Albaranes_Venta As Boolean, ByVal Original_Facturas_Venta As Boolean, ByVal Original_IncluirSerie As Boolean, ByVal Original_Regularizaciones As Boolean, ByVal Original_SubLineas_Documentos As Boolean) As Integer
            Return Me.Update(Original_Codigo, Descripcion, Term_ini, Term_fin, Prefijo, Ruta, TB, TM, FM, FA, FR, AL, OD11, OD12, OD13, OD14, OD15, TipoExport, Albaranes_Compra, Articulos, Clientes, ClientesSDO, Codigos_Alternativos, Departamentos, Facturas_Compra, Familias, OD16, OD17, OD18, OD19, OD20, Proveedores, Subfamilias, Puntos, CaracterSeparadorTXT, Albaranes_Venta, Facturas_Venta, IncluirSerie, Regularizaciones, SubLineas_Documentos, Original_Codigo, Original_Descripcion, Original_Term_ini, Original_Term_fin, Original_Prefijo, Original_Ruta, Original_TB, Original_TM, Original_FM, Original_FA, Original_FR, Original_AL, Original_OD11, Original_OD12, Original_OD13, Original_OD14, Original_OD15, Original_TipoExport, Original_Albaranes_Compra, Original_Articulos, Original_Clientes, Original_ClientesSDO, Original_Codigos_Alternativos, Original_Departamentos, Original_Facturas_Compra, Original_Familias, Original_OD16, Original_OD17, Original_OD18, Original_OD19, Original_OD20, Original_Proveedores, Original_Subfamilias, Original_Puntos, Original_CaracterSeparadorTXT, Original_Albaranes_Venta, Original_Facturas_Venta, Original_IncluirSerie, Original_Regularizaciones, Original_SubLineas_Documentos)
        End Function
    End Class
    
End Namespace
