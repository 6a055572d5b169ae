Option Strict Off
Option Explicit On

Namespace DsPlantillasRecurrentesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PlantillasRecurrentes_LineasTableAdapter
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
            tableMapping.DataSetTable = "PlantillasRecurrentes_Lineas"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Bloquear", "Bloquear")
            tableMapping.ColumnMappings.Add("Fecha_Inicial", "Fecha_Inicial")
            tableMapping.ColumnMappings.Add("Fecha_Final", "Fecha_Final")
            tableMapping.ColumnMappings.Add("Referencia", "Referencia")
            tableMapping.ColumnMappings.Add("Articulo1", "Articulo1")
            tableMapping.ColumnMappings.Add("Articulo2", "Articulo2")
            tableMapping.ColumnMappings.Add("Articulo3", "Articulo3")
            tableMapping.ColumnMappings.Add("TipoFacturacion", "TipoFacturacion")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Dto", "Dto")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("FechaUltimaFacturacion", "FechaUltimaFacturacion")
            tableMapping.ColumnMappings.Add("FechaVto", "FechaVto")
            tableMapping.ColumnMappings.Add("Descripcion1", "Descripcion1")
            tableMapping.ColumnMappings.Add("Descripcion2", "Descripcion2")
            tableMapping.ColumnMappings.Add("Descripcion3", "Descripcion3")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PlantillasRecurrentes_Lineas] WHERE (([Codigo] = @Original_Codigo) " & _ 
                "AND ([Linea] = @Original_Linea) AND ([Bloquear] = @Original_Bloquear) AND ([Fech"& _ 
                "a_Inicial] = @Original_Fecha_Inicial) AND ([Fecha_Final] = @Original_Fecha_Final"& _ 
                ") AND ([Referencia] = @Original_Referencia) AND ([Articulo1] = @Original_Articul"& _ 
                "o1) AND ([Articulo2] = @Original_Articulo2) AND ([Articulo3] = @Original_Articul"& _ 
                "o3) AND ([TipoFacturacion] = @Original_TipoFacturacion) AND ([Precio] = @Origina"& _ 
                "l_Precio) AND ([Dto] = @Original_Dto) AND ([Total] = @Original_Total) AND ([Fech"& _ 
                "aUltimaFacturacion] = @Original_FechaUltimaFacturacion) AND ([FechaVto] = @Origi"& _ 
                "nal_FechaVto) AND ([Descripcion1] = @Original_Descripcion1) AND ([Descripcion2]"& _ 
                " = @Original_Descripcion2) AND ([Descripcion3] = @Original_Descripcion3))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloquear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloquear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Final", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoFacturacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoFacturacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaUltimaFacturacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaUltimaFacturacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaVto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaVto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PlantillasRecurrentes_Lineas] ([Codigo], [Linea], [Bloquear], [Fecha"& _ 
                "_Inicial], [Fecha_Final], [Referencia], [Articulo1], [Articulo2], [Articulo3], ["& _ 
                "TipoFacturacion], [Precio], [Dto], [Total], [FechaUltimaFacturacion], [FechaVto]"& _ 
                ", [Descripcion1], [Descripcion2], [Descripcion3]) VALUES (@Codigo, @Linea, @Bloq"& _ 
                "uear, @Fecha_Inicial, @Fecha_Final, @Referencia, @Articulo1, @Articulo2, @Articu"& _ 
                "lo3, @TipoFacturacion, @Precio, @Dto, @Total, @FechaUltimaFacturacion, @FechaVt"& _ 
                "o, @Descripcion1, @Descripcion2, @Descripcion3);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Bloquear, Fe"& _ 
                "cha_Inicial, Fecha_Final, Referencia, Articulo1, Articulo2, Articulo3, Tipo"& _ 
                "Facturacion, Precio, Dto, Total, FechaUltimaFacturacion, FechaVto, Descripcion1,"& _ 
                " Descripcion2, Descripcion3 FROM PlantillasRecurrentes_Lineas WHERE (Codigo = @C"& _ 
                "odigo) AND (Linea = @Linea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloquear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloquear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Final", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoFacturacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoFacturacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaUltimaFacturacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaUltimaFacturacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaVto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaVto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PlantillasRecurrentes_Lineas] SET [Codigo] = @Codigo, [Linea] = @Linea, ["& _ 
                "Bloquear] = @Bloquear, [Fecha_Inicial] = @Fecha_Inicial, [Fecha_Final] = @Fecha_"& _ 
                "Final, [Referencia] = @Referencia, [Articulo1] = @Articulo1, [Articulo2] = @Arti"& _ 
                "culo2, [Articulo3] = @Articulo3, [TipoFacturacion] = @TipoFacturacion, [Precio] "& _ 
                "= @Precio, [Dto] = @Dto, [Total] = @Total, [FechaUltimaFacturacion] = @FechaUlti"& _ 
                "maFacturacion, [FechaVto] = @FechaVto, [Descripcion1] = @Descripcion1, [Descripci"& _ 
                "on2] = @Descripcion2, [Descripcion3] = @Descripcion3 WHERE (([Codigo] = @Origina"& _ 
                "l_Codigo) AND ([Linea] = @Original_Linea) AND ([Bloquear] = @Original_Bloquear) "& _ 
                "AND ([Fecha_Inicial] = @Original_Fecha_Inicial) AND ([Fecha_Final] = @Original_F"& _ 
                "echa_Final) AND ([Referencia] = @Original_Referencia) AND ([Articulo1] = @Origin"& _ 
                "al_Articulo1) AND ([Articulo2] = @Original_Articulo2) AND ([Articulo3] = @Origin"& _ 
                "al_Articulo3) AND ([TipoFacturacion] = @Original_TipoFacturacion) AND ([Precio] "& _ 
                "= @Original_Precio) AND ([Dto] = @Original_Dto) AND ([Total] = @Original_Total) "& _ 
                "AND ([FechaUltimaFacturacion] = @Original_FechaUltimaFacturacion) AND ([FechaVto]"& _ 
                " = @Original_FechaVto) AND ([Descripcion1] = @Original_Descripcion1) AND ([Descri"& _ 
                "pcion2] = @Original_Descripcion2) AND ([Descripcion3] = @Original_Descripcion3))"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Bloquear, Fecha_Inicial, Fecha_Final, Referencia, "& _ 
                "Articulo1, Articulo2, Articulo3, TipoFacturacion, Precio, Dto, Total, FechaUltim"& _ 
                "aFacturacion, FechaVto, Descripcion1, Descripcion2, Descripcion3 FROM PlantillasRe"& _ 
                "currentes_Lineas WHERE (Codigo = @Codigo) AND (Linea = @Linea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloquear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloquear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Final", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoFacturacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoFacturacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaUltimaFacturacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaUltimaFacturacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaVto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaVto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloquear", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloquear", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Inicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Final", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoFacturacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoFacturacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaUltimaFacturacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaUltimaFacturacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaVto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaVto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TpvNetConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Linea, Bloquear, Fecha_Inicial, Fecha_Final, Referencia, Ar"& _ 
                "ticulo1, Articulo2, Articulo3, TipoFacturacion, Precio, Dto, Total, FechaUltimaF"& _ 
                "acturacion, FechaVto, Descripcion1, Descripcion2, Descripcion3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            PlantillasRecu"& _ 
                "rrentes_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsPlantillasRecurrentes.PlantillasRecurrentes_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsPlantillasRecurrentes.PlantillasRecurrentes_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsPlantillasRecurrentes.PlantillasRecurrentes_LineasDataTable = New DsPlantillasRecurrentes.PlantillasRecurrentes_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPlantillasRecurrentes.PlantillasRecurrentes_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPlantillasRecurrentes) As Integer
            Return Me.Adapter.Update(dataSet, "PlantillasRecurrentes_Lineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Bloquear As Boolean, ByVal Original_Fecha_Inicial As Date, ByVal Original_Fecha_Final As Date, ByVal Original_Referencia As String, ByVal Original_Articulo1 As Decimal, ByVal Original_Articulo2 As Decimal, ByVal Original_Articulo3 As Decimal, ByVal Original_TipoFacturacion As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Dto As Decimal, ByVal Original_Total As Decimal, ByVal Original_FechaUltimaFacturacion As Date, ByVal Original_FechaVto As Date, ByVal Original_Descripcion1 As String, ByVal Original_Descripcion2 As String, ByVal Original_Descripcion3 As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Bloquear,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha_Inicial,Date)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Final,Date)
            If (Original_Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Referencia,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Articulo1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Articulo2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Articulo3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_TipoFacturacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Total,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_FechaUltimaFacturacion,Date)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_FechaVto,Date)
            If (Original_Descripcion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion1")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Descripcion1,String)
            End If
            If (Original_Descripcion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion2")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Descripcion2,String)
            End If
            If (Original_Descripcion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion3")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Descripcion3,String)
            End If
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Bloquear As Boolean, ByVal Fecha_Inicial As Date, ByVal Fecha_Final As Date, ByVal Referencia As String, ByVal Articulo1 As Decimal, ByVal Articulo2 As Decimal, ByVal Articulo3 As Decimal, ByVal TipoFacturacion As Decimal, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal Total As Decimal, ByVal FechaUltimaFacturacion As Date, ByVal FechaVto As Date, ByVal Descripcion1 As String, ByVal Descripcion2 As String, ByVal Descripcion3 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Bloquear,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fecha_Inicial,Date)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha_Final,Date)
            If (Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Referencia,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Articulo1,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Articulo2,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Articulo3,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(TipoFacturacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Total,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(FechaUltimaFacturacion,Date)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(FechaVto,Date)
            If (Descripcion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion1")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Descripcion1,String)
            End If
            If (Descripcion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion2")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Descripcion2,String)
            End If
            If (Descripcion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion3")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Descripcion3,String)
            End If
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Bloquear As Boolean, ByVal Fecha_Inicial As Date, ByVal Fecha_Final As Date, ByVal Referencia As String, ByVal Articulo1 As Decimal, ByVal Articulo2 As Decimal, ByVal Articulo3 As Decimal, ByVal TipoFacturacion As Decimal, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal Total As Decimal, ByVal FechaUltimaFacturacion As Date, ByVal FechaVto As Date, ByVal Descripcion1 As String, ByVal Descripcion2 As String, ByVal Descripcion3 As String, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Bloquear As Boolean, ByVal Original_Fecha_Inicial As Date, ByVal Original_Fecha_Final As Date, ByVal Original_Referencia As String, ByVal Original_Articulo1 As Decimal, ByVal Original_Articulo2 As Decimal, ByVal Original_Articulo3 As Decimal, ByVal Original_TipoFacturacion As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Dto As Decimal, ByVal Original_Total As Decimal, ByVal Original_FechaUltimaFacturacion As Date, ByVal Original_FechaVto As Date, ByVal Original_Descripcion1 As String, ByVal Original_Descripcion2 As String, ByVal Original_Descripcion3 As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Bloquear,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha_Inicial,Date)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Final,Date)
            If (Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Referencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Referencia,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Articulo1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Articulo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Articulo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(TipoFacturacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(FechaUltimaFacturacion,Date)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(FechaVto,Date)
            If (Descripcion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion1")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Descripcion1,String)
            End If
            If (Descripcion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion2")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Descripcion2,String)
            End If
            If (Descripcion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion3")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Descripcion3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Bloquear,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Fecha_Inicial,Date)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Fecha_Final,Date)
            If (Original_Referencia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Referencia")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Referencia,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Articulo1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Articulo2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Articulo3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_TipoFacturacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_FechaUltimaFacturacion,Date)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_FechaVto,Date)
            If (Original_Descripcion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion1")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Descripcion1,String)
            End If
            If (Original_Descripcion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion2")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Descripcion2,String)
            End If
            If (Original_Descripcion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion3")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Descripcion3,String)
            End If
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
        Public Overloads Overridable Function Update(ByVal Bloquear As Boolean, ByVal Fecha_Inicial As Date, ByVal Fecha_Final As Date, ByVal Referencia As String, ByVal Articulo1 As Decimal, ByVal Articulo2 As Decimal, ByVal Articulo3 As Decimal, ByVal TipoFacturacion As Decimal, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal Total As Decimal, ByVal FechaUltimaFacturacion As Date, ByVal FechaVto As Date, ByVal Descripcion1 As String, ByVal Descripcion2 As String, ByVal Descripcion3 As String, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Bloquear As Boolean, ByVal Original_Fecha_Inicial As Date, ByVal Original_Fecha_Final As Date, ByVal Original_Referencia As String, ByVal Original_Articulo1 As Decimal, ByVal Original_Articulo2 As Decimal, ByVal Original_Articulo3 As Decimal, ByVal Original_TipoFacturacion As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Dto As Decimal, ByVal Original_Total As Decimal, ByVal Original_FechaUltimaFacturacion As Date, ByVal Original_FechaVto As Date, ByVal Original_Descripcion1 As String, ByVal Original_Descripcion2 As String, ByVal Original_Descripcion3 As String) As Integer
            Return Me.Update(Original_Codigo, Original_Linea, Bloquear, Fecha_Inicial, Fecha_Final, Referencia, Articulo1, Articulo2, Articulo3, TipoFacturacion, Precio, Dto, Total, FechaUltimaFacturacion, FechaVto, Descripcion1, Descripcion2, Descripcion3, Original_Codigo, Original_Linea, Original_Bloquear, Original_Fecha_Inicial, Original_Fecha_Final, Original_Referencia, Original_Articulo1, Original_Articulo2, Original_Articulo3, Original_TipoFacturacion, Original_Precio, Original_Dto, Original_Total, Original_FechaUltimaFacturacion, Original_FechaVto, Original_Descripcion1, Original_Descripcion2, Original_Descripcion3)
        End Function
    End Class
    
End Namespace
