Namespace DsPlantilla_ArtBalTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Plantilla_ArtBalTableAdapter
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
            tableMapping.DataSetTable = "Plantilla_ArtBal"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Ruta", "Ruta")
            tableMapping.ColumnMappings.Add("Nombre_Fichero", "Nombre_Fichero")
            tableMapping.ColumnMappings.Add("Dep_Inicial", "Dep_Inicial")
            tableMapping.ColumnMappings.Add("Dep_Final", "Dep_Final")
            tableMapping.ColumnMappings.Add("Art_Ini", "Art_Ini")
            tableMapping.ColumnMappings.Add("Art_Fin", "Art_Fin")
            tableMapping.ColumnMappings.Add("Solo_Articulos_Peso", "Solo_Articulos_Peso")
            tableMapping.ColumnMappings.Add("Separador", "Separador")
            tableMapping.ColumnMappings.Add("Eliminar_Blancos", "Eliminar_Blancos")
            tableMapping.ColumnMappings.Add("Codigo_Art", "Codigo_Art")
            tableMapping.ColumnMappings.Add("Descripcion_Art", "Descripcion_Art")
            tableMapping.ColumnMappings.Add("PMC", "PMC")
            tableMapping.ColumnMappings.Add("UPC", "UPC")
            tableMapping.ColumnMappings.Add("Iva_Compra", "Iva_Compra")
            tableMapping.ColumnMappings.Add("Inventariable", "Inventariable")
            tableMapping.ColumnMappings.Add("Dep_Venta", "Dep_Venta")
            tableMapping.ColumnMappings.Add("Desc_Abreviada", "Desc_Abreviada")
            tableMapping.ColumnMappings.Add("Desc_Ticket", "Desc_Ticket")
            tableMapping.ColumnMappings.Add("Desc_Display", "Desc_Display")
            tableMapping.ColumnMappings.Add("Desc_Graf1", "Desc_Graf1")
            tableMapping.ColumnMappings.Add("Desc_Graf2", "Desc_Graf2")
            tableMapping.ColumnMappings.Add("PVP1", "PVP1")
            tableMapping.ColumnMappings.Add("PVP2", "PVP2")
            tableMapping.ColumnMappings.Add("PVP3", "PVP3")
            tableMapping.ColumnMappings.Add("PVP4", "PVP4")
            tableMapping.ColumnMappings.Add("PVP5", "PVP5")
            tableMapping.ColumnMappings.Add("Iva_Venta", "Iva_Venta")
            tableMapping.ColumnMappings.Add("Compa_Classic", "Compa_Classic")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Plantilla_ArtBal] WHERE (([Codigo] = @Original_Codigo) AND (["& _ 
                "Descripcion] = @Original_Descripcion) AND ([Ruta] = @Original_Ruta) AND ([Nombre"& _ 
                "_Fichero] = @Original_Nombre_Fichero) AND ([Dep_Inicial] = @Original_Dep_Inicial"& _ 
                ") AND ([Dep_Final] = @Original_Dep_Final) AND ([Art_Ini] = @Original_Art_Ini) AN"& _ 
                "D ([Art_Fin] = @Original_Art_Fin) AND ([Solo_Articulos_Peso] = @Original_Solo_Art"& _ 
                "iculos_Peso) AND ([Separador] = @Original_Separador) AND ([Eliminar_Blancos] = @"& _ 
                "Original_Eliminar_Blancos) AND ([Codigo_Art] = @Original_Codigo_Art) AND ([Descr"& _ 
                "ipcion_Art] = @Original_Descripcion_Art) AND ([PMC] = @Original_PMC) AND ([UPC] ="& _ 
                " @Original_UPC) AND ([Iva_Compra] = @Original_Iva_Compra) AND ([Inventariable] ="& _ 
                " @Original_Inventariable) AND ([Dep_Venta] = @Original_Dep_Venta) AND ([Desc_Abr"& _ 
                "eviada] = @Original_Desc_Abreviada) AND ([Desc_Ticket] = @Original_Desc_Ticket) "& _ 
                "AND ([Desc_Display] = @Original_Desc_Display) AND ([Desc_Graf1] = @Original_Desc"& _ 
                "_Graf1) AND ([Desc_Graf2] = @Original_Desc_Graf2) AND ([PVP1] = @Original_PVP1)"& _ 
                " AND ([PVP2] = @Original_PVP2) AND ([PVP3] = @Original_PVP3) AND ([PVP4] = @Origi"& _ 
                "nal_PVP4) AND ([PVP5] = @Original_PVP5) AND ([Iva_Venta] = @Original_Iva_Venta) A"& _ 
                "ND ([Compa_Classic] = @Original_Compa_Classic))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dep_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dep_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dep_Final", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dep_Final", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Art_Ini", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Art_Ini", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Art_Fin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Art_Fin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Solo_Articulos_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Solo_Articulos_Peso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Separador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Separador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Eliminar_Blancos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Eliminar_Blancos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Art", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Art", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Art", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Art", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inventariable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inventariable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dep_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dep_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Abreviada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Abreviada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Display", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Graf1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Graf1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Graf2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Graf2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Compa_Classic", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Compa_Classic", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Plantilla_ArtBal] ([Codigo], [Descripcion], [Ruta], [Nombre_Fi"& _ 
                "chero], [Dep_Inicial], [Dep_Final], [Art_Ini], [Art_Fin], [Solo_Articulos_Peso],"& _ 
                " [Separador], [Eliminar_Blancos], [Codigo_Art], [Descripcion_Art], [PMC], [UPC],"& _ 
                " [Iva_Compra], [Inventariable], [Dep_Venta], [Desc_Abreviada], [Desc_Ticket], [D"& _ 
                "esc_Display], [Desc_Graf1], [Desc_Graf2], [PVP1], [PVP2], [PVP3], [PVP4], [PVP5]"& _ 
                ", [Iva_Venta], [Compa_Classic]) VALUES (@Codigo, @Descripcion, @Ruta, @Nombre_Fi"& _ 
                "chero, @Dep_Inicial, @Dep_Final, @Art_Ini, @Art_Fin, @Solo_Articulos_Peso, @Sepa"& _ 
                "rador, @Eliminar_Blancos, @Codigo_Art, @Descripcion_Art, @PMC, @UPC, @Iva_Compra"& _ 
                ", @Inventariable, @Dep_Venta, @Desc_Abreviada, @Desc_Ticket, @Desc_Display, @Des"& _ 
                "c_Graf1, @Desc_Graf2, @PVP1, @PVP2, @PVP3, @PVP4, @PVP5, @Iva_Venta, @Compa_Clas"& _ 
                "sic);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Ruta, Nombre_Fichero, Dep_In"& _ 
                "icial, Dep_Final, Art_Ini, Art_Fin, Solo_Articulos_Peso, Separador, Eliminar_Bla"& _ 
                "ncos, Codigo_Art, Descripcion_Art, PMC, UPC, Iva_Compra, Inventariable, Dep_Vent"& _ 
                "a, Desc_Abreviada, Desc_Ticket, Desc_Display, Desc_Graf1, Desc_Graf2, PVP1, PVP2"& _ 
                ", PVP3, PVP4, PVP5, Iva_Venta, Compa_Classic FROM Plantilla_ArtBal WHERE (Codigo"& _ 
                " = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dep_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dep_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dep_Final", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dep_Final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Art_Ini", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Art_Ini", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Art_Fin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Art_Fin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Solo_Articulos_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Solo_Articulos_Peso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Separador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Separador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Eliminar_Blancos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Eliminar_Blancos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Art", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Art", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Art", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Art", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inventariable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inventariable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dep_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dep_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Abreviada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Abreviada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Display", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Graf1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Graf1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Graf2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Graf2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Compa_Classic", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Compa_Classic", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Plantilla_ArtBal] SET [Codigo] = @Codigo, [Descripcion] = @Descripc"& _ 
                "ion, [Ruta] = @Ruta, [Nombre_Fichero] = @Nombre_Fichero, [Dep_Inicial] = @Dep_In"& _ 
                "icial, [Dep_Final] = @Dep_Final, [Art_Ini] = @Art_Ini, [Art_Fin] = @Art_Fin, [So"& _ 
                "lo_Articulos_Peso] = @Solo_Articulos_Peso, [Separador] = @Separador, [Eliminar_B"& _ 
                "lancos] = @Eliminar_Blancos, [Codigo_Art] = @Codigo_Art, [Descripcion_Art] = @De"& _ 
                "scripcion_Art, [PMC] = @PMC, [UPC] = @UPC, [Iva_Compra] = @Iva_Compra, [Inventar"& _ 
                "iable] = @Inventariable, [Dep_Venta] = @Dep_Venta, [Desc_Abreviada] = @Desc_Abre"& _ 
                "viada, [Desc_Ticket] = @Desc_Ticket, [Desc_Display] = @Desc_Display, [Desc_Graf1]"& _ 
                " = @Desc_Graf1, [Desc_Graf2] = @Desc_Graf2, [PVP1] = @PVP1, [PVP2] = @PVP2, [PVP"& _ 
                "3] = @PVP3, [PVP4] = @PVP4, [PVP5] = @PVP5, [Iva_Venta] = @Iva_Venta, [Compa_Clas"& _ 
                "sic] = @Compa_Classic WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion] = @"& _ 
                "Original_Descripcion) AND ([Ruta] = @Original_Ruta) AND ([Nombre_Fichero] = @Ori"& _ 
                "ginal_Nombre_Fichero) AND ([Dep_Inicial] = @Original_Dep_Inicial) AND ([Dep_Fina"& _ 
                "l] = @Original_Dep_Final) AND ([Art_Ini] = @Original_Art_Ini) AND ([Art_Fin] = @"& _ 
                "Original_Art_Fin) AND ([Solo_Articulos_Peso] = @Original_Solo_Articulos_Peso) AN"& _ 
                "D ([Separador] = @Original_Separador) AND ([Eliminar_Blancos] = @Original_Elimin"& _ 
                "ar_Blancos) AND ([Codigo_Art] = @Original_Codigo_Art) AND ([Descripcion_Art] = @"& _ 
                "Original_Descripcion_Art) AND ([PMC] = @Original_PMC) AND ([UPC] = @Original_UPC"& _ 
                ") AND ([Iva_Compra] = @Original_Iva_Compra) AND ([Inventariable] = @Original_Inv"& _ 
                "entariable) AND ([Dep_Venta] = @Original_Dep_Venta) AND ([Desc_Abreviada] = @Ori"& _ 
                "ginal_Desc_Abreviada) AND ([Desc_Ticket] = @Original_Desc_Ticket) AND ([Desc_Dis"& _ 
                "play] = @Original_Desc_Display) AND ([Desc_Graf1] = @Original_Desc_Graf1) AND (["& _ 
                "Desc_Graf2] = @Original_Desc_Graf2) AND ([PVP1] = @Original_PVP1) AND ([PVP2] = @"& _ 
                "Original_PVP2) AND ([PVP3] = @Original_PVP3) AND ([PVP4] = @Original_PVP4) AND (["& _ 
                "PVP5] = @Original_PVP5) AND ([Iva_Venta] = @Original_Iva_Venta) AND ([Compa_Clas"& _ 
                "sic] = @Original_Compa_Classic));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Ruta,"& _ 
                " Nombre_Fichero, Dep_Inicial, Dep_Final, Art_Ini, Art_Fin, Solo_Articulos_Peso, "& _ 
                "Separador, Eliminar_Blancos, Codigo_Art, Descripcion_Art, PMC, UPC, Iva_Compra, "& _ 
                "Inventariable, Dep_Venta, Desc_Abreviada, Desc_Ticket, Desc_Display, Desc_Graf1,"& _ 
                " Desc_Graf2, PVP1, PVP2, PVP3, PVP4, PVP5, Iva_Venta, Compa_Classic FROM Plantil"& _ 
                "la_ArtBal WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dep_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dep_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dep_Final", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dep_Final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Art_Ini", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Art_Ini", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Art_Fin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Art_Fin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Solo_Articulos_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Solo_Articulos_Peso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Separador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Separador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Eliminar_Blancos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Eliminar_Blancos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Art", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Art", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Art", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Art", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inventariable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inventariable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dep_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dep_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Abreviada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Abreviada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Display", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Graf1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Graf1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Graf2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Graf2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVP5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Compa_Classic", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Compa_Classic", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fichero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dep_Inicial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dep_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dep_Final", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Dep_Final", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Art_Ini", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Art_Ini", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Art_Fin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Art_Fin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Solo_Articulos_Peso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Solo_Articulos_Peso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Separador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Separador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Eliminar_Blancos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Eliminar_Blancos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Art", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Art", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Art", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Art", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inventariable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inventariable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dep_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dep_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Abreviada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Abreviada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Display", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Graf1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Graf1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Graf2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Graf2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVP5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PVP5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Compa_Classic", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Compa_Classic", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Descripcion, Ruta, Nombre_Fichero, Dep_Inicial, Dep_Final, Art_In"& _ 
                "i, Art_Fin, Solo_Articulos_Peso, Separador, Eliminar_Blancos, Codigo_Art, Descri"& _ 
                "pcion_Art, PMC, UPC, Iva_Compra, Inventariable, Dep_Venta, Desc_Abreviada, Desc_"& _ 
                "Ticket, Desc_Display, Desc_Graf1, Desc_Graf2, PVP1, PVP2, PVP3, PVP4, PVP5, Iva_"& _ 
                "Venta, Compa_Classic FROM dbo.Plantilla_ArtBal"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPlantilla_ArtBal.Plantilla_ArtBalDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPlantilla_ArtBal.Plantilla_ArtBalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPlantilla_ArtBal.Plantilla_ArtBalDataTable = New DsPlantilla_ArtBal.Plantilla_ArtBalDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPlantilla_ArtBal.Plantilla_ArtBalDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPlantilla_ArtBal) As Integer
            Return Me.Adapter.Update(dataSet, "Plantilla_ArtBal")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Ruta As String, ByVal Original_Nombre_Fichero As String, ByVal Original_Dep_Inicial As Decimal, ByVal Original_Dep_Final As Decimal, ByVal Original_Art_Ini As Decimal, ByVal Original_Art_Fin As Decimal, ByVal Original_Solo_Articulos_Peso As Boolean, ByVal Original_Separador As String, ByVal Original_Eliminar_Blancos As Boolean, ByVal Original_Codigo_Art As Boolean, ByVal Original_Descripcion_Art As Boolean, ByVal Original_PMC As Boolean, ByVal Original_UPC As Boolean, ByVal Original_Iva_Compra As Boolean, ByVal Original_Inventariable As Boolean, ByVal Original_Dep_Venta As Boolean, ByVal Original_Desc_Abreviada As Boolean, ByVal Original_Desc_Ticket As Boolean, ByVal Original_Desc_Display As Boolean, ByVal Original_Desc_Graf1 As Boolean, ByVal Original_Desc_Graf2 As Boolean, ByVal Original_PVP1 As Boolean, ByVal Original_PVP2 As Boolean, ByVal Original_PVP3 As Boolean, ByVal Original_PVP4 As Boolean, ByVal Original_PVP5 As Boolean, ByVal Original_Iva_Venta As Boolean, ByVal Original_Compa_Classic As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            If (Original_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Ruta,String)
            End If
            If (Original_Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fichero")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Nombre_Fichero,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Dep_Inicial,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Dep_Final,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Art_Ini,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Art_Fin,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Solo_Articulos_Peso,Boolean)
            If (Original_Separador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Separador")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Separador,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Eliminar_Blancos,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Codigo_Art,Boolean)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Descripcion_Art,Boolean)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_PMC,Boolean)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_UPC,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Iva_Compra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Inventariable,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Dep_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Desc_Abreviada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Desc_Ticket,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Desc_Display,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Desc_Graf1,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Desc_Graf2,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_PVP1,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_PVP2,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_PVP3,Boolean)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_PVP4,Boolean)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_PVP5,Boolean)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Iva_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Compa_Classic,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Ruta As String, ByVal Nombre_Fichero As String, ByVal Dep_Inicial As Decimal, ByVal Dep_Final As Decimal, ByVal Art_Ini As Decimal, ByVal Art_Fin As Decimal, ByVal Solo_Articulos_Peso As Boolean, ByVal Separador As String, ByVal Eliminar_Blancos As Boolean, ByVal Codigo_Art As Boolean, ByVal Descripcion_Art As Boolean, ByVal PMC As Boolean, ByVal UPC As Boolean, ByVal Iva_Compra As Boolean, ByVal Inventariable As Boolean, ByVal Dep_Venta As Boolean, ByVal Desc_Abreviada As Boolean, ByVal Desc_Ticket As Boolean, ByVal Desc_Display As Boolean, ByVal Desc_Graf1 As Boolean, ByVal Desc_Graf2 As Boolean, ByVal PVP1 As Boolean, ByVal PVP2 As Boolean, ByVal PVP3 As Boolean, ByVal PVP4 As Boolean, ByVal PVP5 As Boolean, ByVal Iva_Venta As Boolean, ByVal Compa_Classic As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Ruta,String)
            End If
            If (Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fichero")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Nombre_Fichero,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Dep_Inicial,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Dep_Final,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Art_Ini,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Art_Fin,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Solo_Articulos_Peso,Boolean)
            If (Separador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Separador")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Separador,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Eliminar_Blancos,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Codigo_Art,Boolean)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Descripcion_Art,Boolean)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(PMC,Boolean)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(UPC,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Iva_Compra,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Inventariable,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Dep_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Desc_Abreviada,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Desc_Ticket,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Desc_Display,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Desc_Graf1,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Desc_Graf2,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(PVP1,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(PVP2,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(PVP3,Boolean)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(PVP4,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(PVP5,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Iva_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Compa_Classic,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Ruta As String, ByVal Nombre_Fichero As String, ByVal Dep_Inicial As Decimal, ByVal Dep_Final As Decimal, ByVal Art_Ini As Decimal, ByVal Art_Fin As Decimal, ByVal Solo_Articulos_Peso As Boolean, ByVal Separador As String, ByVal Eliminar_Blancos As Boolean, ByVal Codigo_Art As Boolean, ByVal Descripcion_Art As Boolean, ByVal PMC As Boolean, ByVal UPC As Boolean, ByVal Iva_Compra As Boolean, ByVal Inventariable As Boolean, ByVal Dep_Venta As Boolean, ByVal Desc_Abreviada As Boolean, ByVal Desc_Ticket As Boolean, ByVal Desc_Display As Boolean, ByVal Desc_Graf1 As Boolean, ByVal Desc_Graf2 As Boolean, ByVal PVP1 As Boolean, ByVal PVP2 As Boolean, ByVal PVP3 As Boolean, ByVal PVP4 As Boolean, ByVal PVP5 As Boolean, ByVal Iva_Venta As Boolean, ByVal Compa_Classic As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Ruta As String, ByVal Original_Nombre_Fichero As String, ByVal Original_Dep_Inicial As Decimal, ByVal Original_Dep_Final As Decimal, ByVal Original_Art_Ini As Decimal, ByVal Original_Art_Fin As Decimal, ByVal Original_Solo_Articulos_Peso As Boolean, ByVal Original_Separador As String, ByVal Original_Eliminar_Blancos As Boolean, ByVal Original_Codigo_Art As Boolean, ByVal Original_Descripcion_Art As Boolean, ByVal Original_PMC As Boolean, ByVal Original_UPC As Boolean, ByVal Original_Iva_Compra As Boolean, ByVal Original_Inventariable As Boolean, ByVal Original_Dep_Venta As Boolean, ByVal Original_Desc_Abreviada As Boolean, ByVal Original_Desc_Ticket As Boolean, ByVal Original_Desc_Display As Boolean, ByVal Original_Desc_Graf1 As Boolean, ByVal Original_Desc_Graf2 As Boolean, ByVal Original_PVP1 As Boolean, ByVal Original_PVP2 As Boolean, ByVal Original_PVP3 As Boolean, ByVal Original_PVP4 As Boolean, ByVal Original_PVP5 As Boolean, ByVal Original_Iva_Venta As Boolean, ByVal Original_Compa_Classic As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Ruta,String)
            End If
            If (Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fichero")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Nombre_Fichero,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Dep_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Dep_Final,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Art_Ini,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Art_Fin,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Solo_Articulos_Peso,Boolean)
            If (Separador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Separador")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Separador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Eliminar_Blancos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Codigo_Art,Boolean)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Descripcion_Art,Boolean)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PMC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(UPC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Iva_Compra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Inventariable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Dep_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Desc_Abreviada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Desc_Ticket,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Desc_Display,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Desc_Graf1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Desc_Graf2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(PVP1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(PVP2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(PVP3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PVP4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PVP5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Iva_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Compa_Classic,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Descripcion,String)
            End If
            If (Original_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Ruta,String)
            End If
            If (Original_Nombre_Fichero Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fichero")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Nombre_Fichero,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Dep_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Dep_Final,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Art_Ini,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Art_Fin,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Solo_Articulos_Peso,Boolean)
            If (Original_Separador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Separador")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Separador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Eliminar_Blancos,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Codigo_Art,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Descripcion_Art,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_PMC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_UPC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Iva_Compra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Inventariable,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Dep_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Desc_Abreviada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Desc_Ticket,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Desc_Display,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Desc_Graf1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Desc_Graf2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_PVP1,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_PVP2,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_PVP3,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_PVP4,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_PVP5,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Iva_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Compa_Classic,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Ruta As String, ByVal Nombre_Fichero As String, ByVal Dep_Inicial As Decimal, ByVal Dep_Final As Decimal, ByVal Art_Ini As Decimal, ByVal Art_Fin As Decimal, ByVal Solo_Articulos_Peso As Boolean, ByVal Separador As String, ByVal Eliminar_Blancos As Boolean, ByVal Codigo_Art As Boolean, ByVal Descripcion_Art As Boolean, ByVal PMC As Boolean, ByVal UPC As Boolean, ByVal Iva_Compra As Boolean, ByVal Inventariable As Boolean, ByVal Dep_Venta As Boolean, ByVal Desc_Abreviada As Boolean, ByVal Desc_Ticket As Boolean, ByVal Desc_Display As Boolean, ByVal Desc_Graf1 As Boolean, ByVal Desc_Graf2 As Boolean, ByVal PVP1 As Boolean, ByVal PVP2 As Boolean, ByVal PVP3 As Boolean, ByVal PVP4 As Boolean, ByVal PVP5 As Boolean, ByVal Iva_Venta As Boolean, ByVal Compa_Classic As Boolean, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_Ruta As String, ByVal Original_Nombre_Fichero As String, ByVal Original_Dep_Inicial As Decimal, ByVal Original_Dep_Final As Decimal, ByVal Original_Art_Ini As Decimal, ByVal Original_Art_Fin As Decimal, ByVal Original_Solo_Articulos_Peso As Boolean, ByVal Original_Separador As String, ByVal Original_Eliminar_Blancos As Boolean, ByVal Original_Codigo_Art As Boolean, ByVal Original_Descripcion_Art As Boolean, ByVal Original_PMC As Boolean, ByVal Original_UPC As Boolean, ByVal Original_Iva_Compra As Boolean, ByVal Original_Inventariable As Boolean, ByVal Original_Dep_Venta As Boolean, ByVal Original_Desc_Abreviada As Boolean, ByVal Original_Desc_Ticket As Boolean, ByVal Original_Desc_Display As Boolean, ByVal Original_Desc_Graf1 As Boolean, ByVal Original_Desc_Graf2 As Boolean, ByVal Original_PVP1 As Boolean, ByVal Original_PVP2 As Boolean, ByVal Original_PVP3 As Boolean, ByVal Original_PVP4 As Boolean, ByVal Original_PVP5 As Boolean, ByVal Original_Iva_Venta As Boolean, ByVal Original_Compa_Classic As Boolean) As Integer
            Return Me.Update(Original_Codigo, Descripcion, Ruta, Nombre_Fichero, Dep_Inicial, Dep_Final, Art_Ini, Art_Fin, Solo_Articulos_Peso, Separador, Eliminar_Blancos, Codigo_Art, Descripcion_Art, PMC, UPC, Iva_Compra, Inventariable, Dep_Venta, Desc_Abreviada, Desc_Ticket, Desc_Display, Desc_Graf1, Desc_Graf2, PVP1, PVP2, PVP3, PVP4, PVP5, Iva_Venta, Compa_Classic, Original_Codigo, Original_Descripcion, Original_Ruta, Original_Nombre_Fichero, Original_Dep_Inicial, Original_Dep_Final, Original_Art_Ini, Original_Art_Fin, Original_Solo_Articulos_Peso, Original_Separador, Original_Eliminar_Blancos, Original_Codigo_Art, Original_Descripcion_Art, Original_PMC, Original_UPC, Original_Iva_Compra, Original_Inventariable, Original_Dep_Venta, Original_Desc_Abreviada, Original_Desc_Ticket, Original_Desc_Display, Original_Desc_Graf1, Original_Desc_Graf2, Original_PVP1, Original_PVP2, Original_PVP3, Original_PVP4, Original_PVP5, Original_Iva_Venta, Original_Compa_Classic)
        End Function
    End Class
    
End Namespace
