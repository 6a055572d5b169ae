Option Strict Off
Option Explicit On

Namespace DsGruposMenuTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class GruposMenuTableAdapter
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
            tableMapping.DataSetTable = "GruposMenu"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("TextoLinea1", "TextoLinea1")
            tableMapping.ColumnMappings.Add("TextoLinea2", "TextoLinea2")
            tableMapping.ColumnMappings.Add("TextoLinea3", "TextoLinea3")
            tableMapping.ColumnMappings.Add("DescripAbreviada", "DescripAbreviada")
            tableMapping.ColumnMappings.Add("ColorFondo", "ColorFondo")
            tableMapping.ColumnMappings.Add("ColorLetra", "ColorLetra")
            tableMapping.ColumnMappings.Add("Grafico", "Grafico")
            tableMapping.ColumnMappings.Add("DescripcionIdioma2", "DescripcionIdioma2")
            tableMapping.ColumnMappings.Add("DescripcionIdioma3", "DescripcionIdioma3")
            tableMapping.ColumnMappings.Add("DescripcionIdioma4", "DescripcionIdioma4")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [GruposMenu] WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion]"& _ 
                " = @Original_Descripcion) AND ([TextoLinea1] = @Original_TextoLinea1) AND ([Text"& _ 
                "oLinea2] = @Original_TextoLinea2) AND ([TextoLinea3] = @Original_TextoLinea3) AN"& _ 
                "D ([DescripAbreviada] = @Original_DescripAbreviada) AND ([ColorFondo] = @Origina"& _ 
                "l_ColorFondo) AND ([ColorLetra] = @Original_ColorLetra) AND ([Grafico] = @Origin"& _ 
                "al_Grafico) AND ([DescripcionIdioma2] = @Original_DescripcionIdioma2) AND ([Desc"& _ 
                "ripcionIdioma3] = @Original_DescripcionIdioma3) AND ([DescripcionIdioma4] = @Ori"& _ 
                "ginal_DescripcionIdioma4))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TextoLinea1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TextoLinea2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TextoLinea3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripAbreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripAbreviada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColorFondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColorLetra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [GruposMenu] ([Codigo], [Descripcion], [TextoLinea1], [TextoLinea2], "& _ 
                "[TextoLinea3], [DescripAbreviada], [ColorFondo], [ColorLetra], [Grafico], [Descr"& _ 
                "ipcionIdioma2], [DescripcionIdioma3], [DescripcionIdioma4]) VALUES (@Codigo, @De"& _ 
                "scripcion, @TextoLinea1, @TextoLinea2, @TextoLinea3, @DescripAbreviada, @ColorFo"& _ 
                "ndo, @ColorLetra, @Grafico, @DescripcionIdioma2, @DescripcionIdioma3, @Descripci"& _ 
                "onIdioma4);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, TextoLinea1, TextoLinea2, TextoLin"& _ 
                "ea3, DescripAbreviada, ColorFondo, ColorLetra, Grafico, DescripcionIdioma2, Desc"& _ 
                "ripcionIdioma3, DescripcionIdioma4 FROM GruposMenu WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TextoLinea1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TextoLinea2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TextoLinea3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripAbreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripAbreviada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColorFondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColorLetra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [GruposMenu] SET [Codigo] = @Codigo, [Descripcion] = @Descripcion, [Texto"& _ 
                "Linea1] = @TextoLinea1, [TextoLinea2] = @TextoLinea2, [TextoLinea3] = @TextoLine"& _ 
                "a3, [DescripAbreviada] = @DescripAbreviada, [ColorFondo] = @ColorFondo, [ColorLe"& _ 
                "tra] = @ColorLetra, [Grafico] = @Grafico, [DescripcionIdioma2] = @DescripcionIdi"& _ 
                "oma2, [DescripcionIdioma3] = @DescripcionIdioma3, [DescripcionIdioma4] = @Descri"& _ 
                "pcionIdioma4 WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion] = @Original"& _ 
                "_Descripcion) AND ([TextoLinea1] = @Original_TextoLinea1) AND ([TextoLinea2] = @"& _ 
                "Original_TextoLinea2) AND ([TextoLinea3] = @Original_TextoLinea3) AND ([DescripA"& _ 
                "breviada] = @Original_DescripAbreviada) AND ([ColorFondo] = @Original_ColorFondo"& _ 
                ") AND ([ColorLetra] = @Original_ColorLetra) AND ([Grafico] = @Original_Grafico) "& _ 
                "AND ([DescripcionIdioma2] = @Original_DescripcionIdioma2) AND ([DescripcionIdiom"& _ 
                "a3] = @Original_DescripcionIdioma3) AND ([DescripcionIdioma4] = @Original_Descri"& _ 
                "pcionIdioma4));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, Tex"& _ 
                "toLinea1, TextoLinea2, TextoLinea3, DescripAbreviada, ColorFondo, ColorLetra, Gr"& _ 
                "afico, DescripcionIdioma2, DescripcionIdioma3, DescripcionIdioma4 FROM GruposMen"& _ 
                "u WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TextoLinea1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TextoLinea2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TextoLinea3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripAbreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripAbreviada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColorFondo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColorLetra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TextoLinea1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TextoLinea2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TextoLinea3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TextoLinea3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripAbreviada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripAbreviada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ColorFondo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColorFondo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ColorLetra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColorLetra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Descripcion, TextoLinea1, TextoLinea2, TextoLinea3, DescripAb"& _ 
                "reviada, ColorFondo, ColorLetra, Grafico, DescripcionIdioma2, DescripcionIdioma3"& _ 
                ", "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DescripcionIdioma4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FRO"& _ 
                "M            GruposMenu"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsGruposMenu.GruposMenuDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsGruposMenu.GruposMenuDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsGruposMenu.GruposMenuDataTable = New DsGruposMenu.GruposMenuDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsGruposMenu.GruposMenuDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsGruposMenu) As Integer
            Return Me.Adapter.Update(dataSet, "GruposMenu")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_TextoLinea1 As String, ByVal Original_TextoLinea2 As String, ByVal Original_TextoLinea3 As String, ByVal Original_DescripAbreviada As String, ByVal Original_ColorFondo As Integer, ByVal Original_ColorLetra As Integer, ByVal Original_Grafico As String, ByVal Original_DescripcionIdioma2 As String, ByVal Original_DescripcionIdioma3 As String, ByVal Original_DescripcionIdioma4 As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            If (Original_TextoLinea1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TextoLinea1")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_TextoLinea1,String)
            End If
            If (Original_TextoLinea2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TextoLinea2")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_TextoLinea2,String)
            End If
            If (Original_TextoLinea3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TextoLinea3")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_TextoLinea3,String)
            End If
            If (Original_DescripAbreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripAbreviada")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_DescripAbreviada,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ColorFondo,Integer)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ColorLetra,Integer)
            If (Original_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Grafico")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Grafico,String)
            End If
            If (Original_DescripcionIdioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma2")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_DescripcionIdioma2,String)
            End If
            If (Original_DescripcionIdioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma3")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_DescripcionIdioma3,String)
            End If
            If (Original_DescripcionIdioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma4")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_DescripcionIdioma4,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal TextoLinea1 As String, ByVal TextoLinea2 As String, ByVal TextoLinea3 As String, ByVal DescripAbreviada As String, ByVal ColorFondo As Integer, ByVal ColorLetra As Integer, ByVal Grafico As String, ByVal DescripcionIdioma2 As String, ByVal DescripcionIdioma3 As String, ByVal DescripcionIdioma4 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (TextoLinea1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TextoLinea1")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(TextoLinea1,String)
            End If
            If (TextoLinea2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TextoLinea2")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TextoLinea2,String)
            End If
            If (TextoLinea3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TextoLinea3")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(TextoLinea3,String)
            End If
            If (DescripAbreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripAbreviada")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DescripAbreviada,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(ColorFondo,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(ColorLetra,Integer)
            If (Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Grafico")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Grafico,String)
            End If
            If (DescripcionIdioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma2")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DescripcionIdioma2,String)
            End If
            If (DescripcionIdioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma3")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DescripcionIdioma3,String)
            End If
            If (DescripcionIdioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma4")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DescripcionIdioma4,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal TextoLinea1 As String, ByVal TextoLinea2 As String, ByVal TextoLinea3 As String, ByVal DescripAbreviada As String, ByVal ColorFondo As Integer, ByVal ColorLetra As Integer, ByVal Grafico As String, ByVal DescripcionIdioma2 As String, ByVal DescripcionIdioma3 As String, ByVal DescripcionIdioma4 As String, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_TextoLinea1 As String, ByVal Original_TextoLinea2 As String, ByVal Original_TextoLinea3 As String, ByVal Original_DescripAbreviada As String, ByVal Original_ColorFondo As Integer, ByVal Original_ColorLetra As Integer, ByVal Original_Grafico As String, ByVal Original_DescripcionIdioma2 As String, ByVal Original_DescripcionIdioma3 As String, ByVal Original_DescripcionIdioma4 As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (TextoLinea1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TextoLinea1")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TextoLinea1,String)
            End If
            If (TextoLinea2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TextoLinea2")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TextoLinea2,String)
            End If
            If (TextoLinea3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TextoLinea3")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(TextoLinea3,String)
            End If
            If (DescripAbreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripAbreviada")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DescripAbreviada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ColorFondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ColorLetra,Integer)
            If (Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Grafico,String)
            End If
            If (DescripcionIdioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DescripcionIdioma2,String)
            End If
            If (DescripcionIdioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DescripcionIdioma3,String)
            End If
            If (DescripcionIdioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DescripcionIdioma4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Descripcion,String)
            End If
            If (Original_TextoLinea1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TextoLinea1")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_TextoLinea1,String)
            End If
            If (Original_TextoLinea2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TextoLinea2")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_TextoLinea2,String)
            End If
            If (Original_TextoLinea3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TextoLinea3")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_TextoLinea3,String)
            End If
            If (Original_DescripAbreviada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripAbreviada")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_DescripAbreviada,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ColorFondo,Integer)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ColorLetra,Integer)
            If (Original_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Grafico,String)
            End If
            If (Original_DescripcionIdioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_DescripcionIdioma2,String)
            End If
            If (Original_DescripcionIdioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_DescripcionIdioma3,String)
            End If
            If (Original_DescripcionIdioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_DescripcionIdioma4,String)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal TextoLinea1 As String, ByVal TextoLinea2 As String, ByVal TextoLinea3 As String, ByVal DescripAbreviada As String, ByVal ColorFondo As Integer, ByVal ColorLetra As Integer, ByVal Grafico As String, ByVal DescripcionIdioma2 As String, ByVal DescripcionIdioma3 As String, ByVal DescripcionIdioma4 As String, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_TextoLinea1 As String, ByVal Original_TextoLinea2 As String, ByVal Original_TextoLinea3 As String, ByVal Original_DescripAbreviada As String, ByVal Original_ColorFondo As Integer, ByVal Original_ColorLetra As Integer, ByVal Original_Grafico As String, ByVal Original_DescripcionIdioma2 As String, ByVal Original_DescripcionIdioma3 As String, ByVal Original_DescripcionIdioma4 As String) As Integer
            Return Me.Update(Original_Codigo, Descripcion, TextoLinea1, TextoLinea2, TextoLinea3, DescripAbreviada, ColorFondo, ColorLetra, Grafico, DescripcionIdioma2, DescripcionIdioma3, DescripcionIdioma4, Original_Codigo, Original_Descripcion, Original_TextoLinea1, Original_TextoLinea2, Original_TextoLinea3, Original_DescripAbreviada, Original_ColorFondo, Original_ColorLetra, Original_Grafico, Original_DescripcionIdioma2, Original_DescripcionIdioma3, Original_DescripcionIdioma4)
        End Function
    End Class
    
End Namespace
