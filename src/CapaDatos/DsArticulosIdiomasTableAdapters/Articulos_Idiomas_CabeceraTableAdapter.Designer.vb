Option Strict Off
Option Explicit On

Namespace DsArticulosIdiomasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Articulos_Idiomas_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "Articulos_Idiomas_Cabecera"
            tableMapping.ColumnMappings.Add("Articulo", "Articulo")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin1_Vending", "Desc_Grafico_Lin1_Vending")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin2_Vending", "Desc_Grafico_Lin2_Vending")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin3_Vending", "Desc_Grafico_Lin3_Vending")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Vending", "Ruta_Grafico_Vending")
            tableMapping.ColumnMappings.Add("Color_Fondo_Vending", "Color_Fondo_Vending")
            tableMapping.ColumnMappings.Add("Color_Letra1_Vending", "Color_Letra1_Vending")
            tableMapping.ColumnMappings.Add("Descripcion_Ampliada", "Descripcion_Ampliada")
            tableMapping.ColumnMappings.Add("Ruta_Grafico_Vending_Grande", "Ruta_Grafico_Vending_Grande")
            tableMapping.ColumnMappings.Add("Color_Precio_Vending", "Color_Precio_Vending")
            tableMapping.ColumnMappings.Add("Color_Borde_Vending", "Color_Borde_Vending")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Articulos_Idiomas_Cabecera] WHERE (([Articulo] = @Original_Articulo"& _ 
                ") AND ([Desc_Grafico_Lin1_Vending] = @Original_Desc_Grafico_Lin1_Vending) AND (["& _ 
                "Desc_Grafico_Lin2_Vending] = @Original_Desc_Grafico_Lin2_Vending) AND ([Desc_Graf"& _ 
                "ico_Lin3_Vending] = @Original_Desc_Grafico_Lin3_Vending) AND ([Ruta_Grafico_Vendi"& _ 
                "ng] = @Original_Ruta_Grafico_Vending) AND ([Color_Fondo_Vending] = @Original_Colo"& _ 
                "r_Fondo_Vending) AND ([Color_Letra1_Vending] = @Original_Color_Letra1_Vending) A"& _ 
                "ND ([Descripcion_Ampliada] = @Original_Descripcion_Ampliada) AND ([Ruta_Grafico_"& _ 
                "Vending_Grande] = @Original_Ruta_Grafico_Vending_Grande) AND ([Color_Precio_Vendi"& _ 
                "ng] = @Original_Color_Precio_Vending) AND ([Color_Borde_Vending] = @Original_Col"& _ 
                "or_Borde_Vending))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra1_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Vending_Grande", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending_Grande", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Precio_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Precio_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Articulos_Idiomas_Cabecera] ([Articulo], [Desc_Grafico_Lin1_Vending"& _ 
                "], [Desc_Grafico_Lin2_Vending], [Desc_Grafico_Lin3_Vending], [Ruta_Grafico_Vendi"& _ 
                "ng], [Color_Fondo_Vending], [Color_Letra1_Vending], [Descripcion_Ampliada], [Rut"& _ 
                "a_Grafico_Vending_Grande], [Color_Precio_Vending], [Color_Borde_Vending]) VALUES"& _ 
                " (@Articulo, @Desc_Grafico_Lin1_Vending, @Desc_Grafico_Lin2_Vending, @Desc_Grafi"& _ 
                "co_Lin3_Vending, @Ruta_Grafico_Vending, @Color_Fondo_Vending, @Color_Letra1_Vend"& _ 
                "ing, @Descripcion_Ampliada, @Ruta_Grafico_Vending_Grande, @Color_Precio_Vending,"& _ 
                " @Color_Borde_Vending);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Articulo, Desc_Grafico_Lin"& _ 
                "1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Ruta_Grafico_Ve"& _ 
                "nding, Color_Fondo_Vending, Color_Letra1_Vending, Descripcion_Ampliada, Ruta_Gra"& _ 
                "fico_Vending_Grande, Color_Precio_Vending, Color_Borde_Vending FROM Articulos_Id"& _ 
                "iomas_Cabecera WHERE (Articulo = @Articulo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra1_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Vending_Grande", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending_Grande", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Precio_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Precio_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Articulos_Idiomas_Cabecera] SET [Articulo] = @Articulo, [Desc_Grafico_Li"& _ 
                "n1_Vending] = @Desc_Grafico_Lin1_Vending, [Desc_Grafico_Lin2_Vending] = @Desc_Gr"& _ 
                "afico_Lin2_Vending, [Desc_Grafico_Lin3_Vending] = @Desc_Grafico_Lin3_Vending, [R"& _ 
                "uta_Grafico_Vending] = @Ruta_Grafico_Vending, [Color_Fondo_Vending] = @Color_Fon"& _ 
                "do_Vending, [Color_Letra1_Vending] = @Color_Letra1_Vending, [Descripcion_Amplia"& _ 
                "da] = @Descripcion_Ampliada, [Ruta_Grafico_Vending_Grande] = @Ruta_Grafico_Vendi"& _ 
                "ng_Grande, [Color_Precio_Vending] = @Color_Precio_Vending, [Color_Borde_Vending]"& _ 
                " = @Color_Borde_Vending WHERE (([Articulo] = @Original_Articulo) AND ([Desc_Graf"& _ 
                "ico_Lin1_Vending] = @Original_Desc_Grafico_Lin1_Vending) AND ([Desc_Grafico_Lin2"& _ 
                "_Vending] = @Original_Desc_Grafico_Lin2_Vending) AND ([Desc_Grafico_Lin3_Vending"& _ 
                "] = @Original_Desc_Grafico_Lin3_Vending) AND ([Ruta_Grafico_Vending] = @Original"& _ 
                "_Ruta_Grafico_Vending) AND ([Color_Fondo_Vending] = @Original_Color_Fondo_Vendin"& _ 
                "g) AND ([Color_Letra1_Vending] = @Original_Color_Letra1_Vending) AND ([Descripci"& _ 
                "on_Ampliada] = @Original_Descripcion_Ampliada) AND ([Ruta_Grafico_Vending_Grande"& _ 
                "] = @Original_Ruta_Grafico_Vending_Grande) AND ([Color_Precio_Vending] = @Origin"& _ 
                "al_Color_Precio_Vending) AND ([Color_Borde_Vending] = @Original_Color_Borde_Vend"& _ 
                "ing));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Articulo, Desc_Grafico_Lin1_Vending, Desc_Graf"& _ 
                "ico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Ruta_Grafico_Vending, Color_Fondo_Ve"& _ 
                "nding, Color_Letra1_Vending, Descripcion_Ampliada, Ruta_Grafico_Vending_Grande, "& _ 
                "Color_Precio_Vending, Color_Borde_Vending FROM Articulos_Idiomas_Cabecera WHERE "& _ 
                "(Articulo = @Articulo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Fondo_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Letra1_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico_Vending_Grande", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending_Grande", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Precio_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Precio_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Color_Borde_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Fondo_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Fondo_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Letra1_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Letra1_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico_Vending_Grande", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico_Vending_Grande", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Precio_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Precio_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Color_Borde_Vending", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Color_Borde_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Articulo, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, D"& _ 
                "esc_Grafico_Lin3_Vending, Ruta_Grafico_Vending, Color_Fondo_Vending, Color_Letra"& _ 
                "1_Vending, Descripcion_Ampliada, Ruta_Grafico_Vending_Grande, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     Color_Precio_Vending, Color_Borde_Vending"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Ar"& _ 
                "ticulos_Idiomas_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsArticulosIdiomas.Articulos_Idiomas_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsArticulosIdiomas.Articulos_Idiomas_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsArticulosIdiomas.Articulos_Idiomas_CabeceraDataTable = New DsArticulosIdiomas.Articulos_Idiomas_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsArticulosIdiomas.Articulos_Idiomas_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsArticulosIdiomas) As Integer
            Return Me.Adapter.Update(dataSet, "Articulos_Idiomas_Cabecera")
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
                    ByVal Original_Articulo As Decimal,  _
                    ByVal Original_Desc_Grafico_Lin1_Vending As String,  _
                    ByVal Original_Desc_Grafico_Lin2_Vending As String,  _
                    ByVal Original_Desc_Grafico_Lin3_Vending As String,  _
                    ByVal Original_Ruta_Grafico_Vending As String,  _
                    ByVal Original_Color_Fondo_Vending As Integer,  _
                    ByVal Original_Color_Letra1_Vending As Integer,  _
                    ByVal Original_Descripcion_Ampliada As String,  _
                    ByVal Original_Ruta_Grafico_Vending_Grande As String,  _
                    ByVal Original_Color_Precio_Vending As Integer,  _
                    ByVal Original_Color_Borde_Vending As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Articulo,Decimal)
            If (Original_Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Desc_Grafico_Lin1_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Desc_Grafico_Lin2_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Desc_Grafico_Lin3_Vending,String)
            End If
            If (Original_Ruta_Grafico_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Vending")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Ruta_Grafico_Vending,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Color_Fondo_Vending,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Color_Letra1_Vending,Integer)
            If (Original_Descripcion_Ampliada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Descripcion_Ampliada,String)
            End If
            If (Original_Ruta_Grafico_Vending_Grande Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Vending_Grande")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Ruta_Grafico_Vending_Grande,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Color_Precio_Vending,Integer)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Color_Borde_Vending,Integer)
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
                    ByVal Articulo As Decimal,  _
                    ByVal Desc_Grafico_Lin1_Vending As String,  _
                    ByVal Desc_Grafico_Lin2_Vending As String,  _
                    ByVal Desc_Grafico_Lin3_Vending As String,  _
                    ByVal Ruta_Grafico_Vending As String,  _
                    ByVal Color_Fondo_Vending As Integer,  _
                    ByVal Color_Letra1_Vending As Integer,  _
                    ByVal Descripcion_Ampliada As String,  _
                    ByVal Ruta_Grafico_Vending_Grande As String,  _
                    ByVal Color_Precio_Vending As Integer,  _
                    ByVal Color_Borde_Vending As Integer) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Articulo,Decimal)
            If (Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Desc_Grafico_Lin1_Vending,String)
            End If
            If (Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Desc_Grafico_Lin2_Vending,String)
            End If
            If (Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Desc_Grafico_Lin3_Vending,String)
            End If
            If (Ruta_Grafico_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Vending")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Ruta_Grafico_Vending,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Color_Fondo_Vending,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Color_Letra1_Vending,Integer)
            If (Descripcion_Ampliada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Descripcion_Ampliada,String)
            End If
            If (Ruta_Grafico_Vending_Grande Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Vending_Grande")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Ruta_Grafico_Vending_Grande,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Color_Precio_Vending,Integer)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Color_Borde_Vending,Integer)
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
                    ByVal Articulo As Decimal,  _
                    ByVal Desc_Grafico_Lin1_Vending As String,  _
                    ByVal Desc_Grafico_Lin2_Vending As String,  _
                    ByVal Desc_Grafico_Lin3_Vending As String,  _
                    ByVal Ruta_Grafico_Vending As String,  _
                    ByVal Color_Fondo_Vending As Integer,  _
                    ByVal Color_Letra1_Vending As Integer,  _
                    ByVal Descripcion_Ampliada As String,  _
                    ByVal Ruta_Grafico_Vending_Grande As String,  _
                    ByVal Color_Precio_Vending As Integer,  _
                    ByVal Color_Borde_Vending As Integer,  _
                    ByVal Original_Articulo As Decimal,  _
                    ByVal Original_Desc_Grafico_Lin1_Vending As String,  _
                    ByVal Original_Desc_Grafico_Lin2_Vending As String,  _
                    ByVal Original_Desc_Grafico_Lin3_Vending As String,  _
                    ByVal Original_Ruta_Grafico_Vending As String,  _
                    ByVal Original_Color_Fondo_Vending As Integer,  _
                    ByVal Original_Color_Letra1_Vending As Integer,  _
                    ByVal Original_Descripcion_Ampliada As String,  _
                    ByVal Original_Ruta_Grafico_Vending_Grande As String,  _
                    ByVal Original_Color_Precio_Vending As Integer,  _
                    ByVal Original_Color_Borde_Vending As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Articulo,Decimal)
            If (Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Desc_Grafico_Lin1_Vending,String)
            End If
            If (Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Desc_Grafico_Lin2_Vending,String)
            End If
            If (Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Desc_Grafico_Lin3_Vending,String)
            End If
            If (Ruta_Grafico_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Ruta_Grafico_Vending,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Color_Fondo_Vending,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Color_Letra1_Vending,Integer)
            If (Descripcion_Ampliada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Descripcion_Ampliada,String)
            End If
            If (Ruta_Grafico_Vending_Grande Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico_Vending_Grande")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Ruta_Grafico_Vending_Grande,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Color_Precio_Vending,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Color_Borde_Vending,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Articulo,Decimal)
            If (Original_Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Desc_Grafico_Lin1_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Desc_Grafico_Lin2_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Desc_Grafico_Lin3_Vending,String)
            End If
            If (Original_Ruta_Grafico_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Ruta_Grafico_Vending,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Color_Fondo_Vending,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Color_Letra1_Vending,Integer)
            If (Original_Descripcion_Ampliada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Descripcion_Ampliada,String)
            End If
            If (Original_Ruta_Grafico_Vending_Grande Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico_Vending_Grande")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Ruta_Grafico_Vending_Grande,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Color_Precio_Vending,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Color_Borde_Vending,Integer)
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
                    ByVal Desc_Grafico_Lin1_Vending As String,  _
                    ByVal Desc_Grafico_Lin2_Vending As String,  _
                    ByVal Desc_Grafico_Lin3_Vending As String,  _
                    ByVal Ruta_Grafico_Vending As String,  _
                    ByVal Color_Fondo_Vending As Integer,  _
                    ByVal Color_Letra1_Vending As Integer,  _
                    ByVal Descripcion_Ampliada As String,  _
                    ByVal Ruta_Grafico_Vending_Grande As String,  _
                    ByVal Color_Precio_Vending As Integer,  _
                    ByVal Color_Borde_Vending As Integer,  _
                    ByVal Original_Articulo As Decimal,  _
                    ByVal Original_Desc_Grafico_Lin1_Vending As String,  _
                    ByVal Original_Desc_Grafico_Lin2_Vending As String,  _
                    ByVal Original_Desc_Grafico_Lin3_Vending As String,  _
                    ByVal Original_Ruta_Grafico_Vending As String,  _
                    ByVal Original_Color_Fondo_Vending As Integer,  _
                    ByVal Original_Color_Letra1_Vending As Integer,  _
                    ByVal Original_Descripcion_Ampliada As String,  _
                    ByVal Original_Ruta_Grafico_Vending_Grande As String,  _
                    ByVal Original_Color_Precio_Vending As Integer,  _
                    ByVal Original_Color_Borde_Vending As Integer) As Integer
            Return Me.Update(Original_Articulo, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Ruta_Grafico_Vending, Color_Fondo_Vending, Color_Letra1_Vending, Descripcion_Ampliada, Ruta_Grafico_Vending_Grande, Color_Precio_Vending, Color_Borde_Vending, Original_Articulo, Original_Desc_Grafico_Lin1_Vending, Original_Desc_Grafico_Lin2_Vending, Original_Desc_Grafico_Lin3_Vending, Original_Ruta_Grafico_Vending, Original_Color_Fondo_Vending, Original_Color_Letra1_Vending, Original_Descripcion_Ampliada, Original_Ruta_Grafico_Vending_Grande, Original_Color_Precio_Vending, Original_Color_Borde_Vending)
        End Function
    End Class
    
End Namespace
