Namespace DsBalanzasAutoventaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class BalanzasAutoventaTableAdapter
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
            tableMapping.DataSetTable = "BalanzasAutoventa"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Codigo_Perfil", "Codigo_Perfil")
            tableMapping.ColumnMappings.Add("Descripcion_Perfil", "Descripcion_Perfil")
            tableMapping.ColumnMappings.Add("Tipo_Precio", "Tipo_Precio")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Activacion", "Digito_Inicial_Activacion")
            tableMapping.ColumnMappings.Add("Digito_Final_Activacion", "Digito_Final_Activacion")
            tableMapping.ColumnMappings.Add("Cadena_Activacion", "Cadena_Activacion")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Unidades", "Digito_Inicial_Unidades")
            tableMapping.ColumnMappings.Add("Digito_Final_Unidades", "Digito_Final_Unidades")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Articulo", "Digito_Inicial_Articulo")
            tableMapping.ColumnMappings.Add("Digito_Final_Articulos", "Digito_Final_Articulos")
            tableMapping.ColumnMappings.Add("Digito_Inicial_Importe", "Digito_Inicial_Importe")
            tableMapping.ColumnMappings.Add("Digito_Final_Importe", "Digito_Final_Importe")
            tableMapping.ColumnMappings.Add("Impresora", "Impresora")
            tableMapping.ColumnMappings.Add("EAN_13", "EAN_13")
            tableMapping.ColumnMappings.Add("AltoImagen", "AltoImagen")
            tableMapping.ColumnMappings.Add("AnchoImagen", "AnchoImagen")
            tableMapping.ColumnMappings.Add("TipoVisualizacion", "TipoVisualizacion")
            tableMapping.ColumnMappings.Add("ConVisor", "ConVisor")
            tableMapping.ColumnMappings.Add("Diseno_Etiquetas", "Diseno_Etiquetas")
            tableMapping.ColumnMappings.Add("PassWord", "PassWord")
            tableMapping.ColumnMappings.Add("Opcion_Salir", "Opcion_Salir")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [BalanzasAutoventa] WHERE (([Terminal] = @Original_Terminal) AND (["& _ 
                "Descripcion] = @Original_Descripcion) AND ([Codigo_Perfil] = @Original_Codigo_Pe"& _ 
                "rfil) AND ([Descripcion_Perfil] = @Original_Descripcion_Perfil) AND ([Tipo_Preci"& _ 
                "o] = @Original_Tipo_Precio) AND ([Digito_Inicial_Activacion] = @Original_Digito_"& _ 
                "Inicial_Activacion) AND ([Digito_Final_Activacion] = @Original_Digito_Final_Acti"& _ 
                "vacion) AND ([Cadena_Activacion] = @Original_Cadena_Activacion) AND ([Digito_Ini"& _ 
                "cial_Unidades] = @Original_Digito_Inicial_Unidades) AND ([Digito_Final_Unidades]"& _ 
                " = @Original_Digito_Final_Unidades) AND ([Digito_Inicial_Articulo] = @Original_D"& _ 
                "igito_Inicial_Articulo) AND ([Digito_Final_Articulos] = @Original_Digito_Final_Ar"& _ 
                "ticulos) AND ([Digito_Inicial_Importe] = @Original_Digito_Inicial_Importe) AND (["& _ 
                "Digito_Final_Importe] = @Original_Digito_Final_Importe) AND ([Impresora] = @Orig"& _ 
                "inal_Impresora) AND ([EAN_13] = @Original_EAN_13) AND ([AltoImagen] = @Original_A"& _ 
                "ltoImagen) AND ([AnchoImagen] = @Original_AnchoImagen) AND ([TipoVisualizacion] ="& _ 
                " @Original_TipoVisualizacion) AND ([ConVisor] = @Original_ConVisor) AND ([Diseno_"& _ 
                "Etiquetas] = @Original_Diseno_Etiquetas) AND ([PassWord] = @Original_PassWord) A"& _ 
                "ND ([Opcion_Salir] = @Original_Opcion_Salir))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Perfil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EAN_13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EAN_13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AltoImagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "AltoImagen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnchoImagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "AnchoImagen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoVisualizacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoVisualizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConVisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConVisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Etiquetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Etiquetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_Salir", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Salir", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [BalanzasAutoventa] ([Terminal], [Descripcion], [Codigo_Perfil], [De"& _ 
                "scripcion_Perfil], [Tipo_Precio], [Digito_Inicial_Activacion], [Digito_Final_Act"& _ 
                "ivacion], [Cadena_Activacion], [Digito_Inicial_Unidades], [Digito_Final_Unidades]"& _ 
                ", [Digito_Inicial_Articulo], [Digito_Final_Articulos], [Digito_Inicial_Importe],"& _ 
                " [Digito_Final_Importe], [Impresora], [EAN_13], [AltoImagen], [AnchoImagen], [Tip"& _ 
                "oVisualizacion], [ConVisor], [Diseno_Etiquetas], [PassWord], [Opcion_Salir]) VAL"& _ 
                "UES (@Terminal, @Descripcion, @Codigo_Perfil, @Descripcion_Perfil, @Tipo_Precio,"& _ 
                " @Digito_Inicial_Activacion, @Digito_Final_Activacion, @Cadena_Activacion, @Digi"& _ 
                "to_Inicial_Unidades, @Digito_Final_Unidades, @Digito_Inicial_Articulo, @Digito_F"& _ 
                "inal_Articulos, @Digito_Inicial_Importe, @Digito_Final_Importe, @Impresora, @EAN"& _ 
                "_13, @AltoImagen, @AnchoImagen, @TipoVisualizacion, @ConVisor, @Diseno_Etiquetas"& _ 
                ", @PassWord, @Opcion_Salir);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELEC"& _ 
                "T Terminal, Descripcion, Codigo_Perfil, Descripcion_Perfil, Tipo_Precio, Digito_"& _ 
                "Inicial_Activacion, Digito_Final_Activacion, Cadena_Activacion, Digito_Inicial_U"& _ 
                "nidades, Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos,"& _ 
                " Digito_Inicial_Importe, Digito_Final_Importe, Impresora, EAN_13, AltoImagen, An"& _ 
                "choImagen, TipoVisualizacion, ConVisor, Diseno_Etiquetas, PassWord, Opcion_Salir "& _ 
                "FROM BalanzasAutoventa WHERE (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Perfil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EAN_13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EAN_13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltoImagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "AltoImagen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnchoImagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "AnchoImagen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoVisualizacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoVisualizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConVisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConVisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Etiquetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Etiquetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_Salir", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Salir", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [BalanzasAutoventa] SET [Terminal] = @Terminal, [Descripcion] = @Descripc"& _ 
                "ion, [Codigo_Perfil] = @Codigo_Perfil, [Descripcion_Perfil] = @Descripcion_Perfil"& _ 
                ", [Tipo_Precio] = @Tipo_Precio, [Digito_Inicial_Activacion] = @Digito_Inicial_Ac"& _ 
                "tivacion, [Digito_Final_Activacion] = @Digito_Final_Activacion, [Cadena_Activaci"& _ 
                "on] = @Cadena_Activacion, [Digito_Inicial_Unidades] = @Digito_Inicial_Unidades, ["& _ 
                "Digito_Final_Unidades] = @Digito_Final_Unidades, [Digito_Inicial_Articulo] = @Di"& _ 
                "gito_Inicial_Articulo, [Digito_Final_Articulos] = @Digito_Final_Articulos, [Digi"& _ 
                "to_Inicial_Importe] = @Digito_Inicial_Importe, [Digito_Final_Importe] = @Digito_"& _ 
                "Final_Importe, [Impresora] = @Impresora, [EAN_13] = @EAN_13, [AltoImagen] = @Alto"& _ 
                "Imagen, [AnchoImagen] = @AnchoImagen, [TipoVisualizacion] = @TipoVisualizacion, ["& _ 
                "ConVisor] = @ConVisor, [Diseno_Etiquetas] = @Diseno_Etiquetas, [PassWord] = @Pas"& _ 
                "sWord, [Opcion_Salir] = @Opcion_Salir WHERE (([Terminal] = @Original_Terminal) A"& _ 
                "ND ([Descripcion] = @Original_Descripcion) AND ([Codigo_Perfil] = @Original_Codi"& _ 
                "go_Perfil) AND ([Descripcion_Perfil] = @Original_Descripcion_Perfil) AND ([Tipo_"& _ 
                "Precio] = @Original_Tipo_Precio) AND ([Digito_Inicial_Activacion] = @Original_Di"& _ 
                "gito_Inicial_Activacion) AND ([Digito_Final_Activacion] = @Original_Digito_Final"& _ 
                "_Activacion) AND ([Cadena_Activacion] = @Original_Cadena_Activacion) AND ([Digit"& _ 
                "o_Inicial_Unidades] = @Original_Digito_Inicial_Unidades) AND ([Digito_Final_Unid"& _ 
                "ades] = @Original_Digito_Final_Unidades) AND ([Digito_Inicial_Articulo] = @Origi"& _ 
                "nal_Digito_Inicial_Articulo) AND ([Digito_Final_Articulos] = @Original_Digito_Fi"& _ 
                "nal_Articulos) AND ([Digito_Inicial_Importe] = @Original_Digito_Inicial_Importe)"& _ 
                " AND ([Digito_Final_Importe] = @Original_Digito_Final_Importe) AND ([Impresora] "& _ 
                "= @Original_Impresora) AND ([EAN_13] = @Original_EAN_13) AND ([AltoImagen] = @Ori"& _ 
                "ginal_AltoImagen) AND ([AnchoImagen] = @Original_AnchoImagen) AND ([TipoVisualiza"& _ 
                "cion] = @Original_TipoVisualizacion) AND ([ConVisor] = @Original_ConVisor) AND (["& _ 
                "Diseno_Etiquetas] = @Original_Diseno_Etiquetas) AND ([PassWord] = @Original_Pass"& _ 
                "Word) AND ([Opcion_Salir] = @Original_Opcion_Salir));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Termin"& _ 
                "al, Descripcion, Codigo_Perfil, Descripcion_Perfil, Tipo_Precio, Digito_Inicial_"& _ 
                "Activacion, Digito_Final_Activacion, Cadena_Activacion, Digito_Inicial_Unidades,"& _ 
                " Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos, Digito_"& _ 
                "Inicial_Importe, Digito_Final_Importe, Impresora, EAN_13, AltoImagen, AnchoImagen"& _ 
                ", TipoVisualizacion, ConVisor, Diseno_Etiquetas, PassWord, Opcion_Salir FROM Bala"& _ 
                "nzasAutoventa WHERE (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Perfil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EAN_13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EAN_13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AltoImagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "AltoImagen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnchoImagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "AnchoImagen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoVisualizacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoVisualizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConVisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConVisor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Etiquetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Etiquetas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_Salir", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Salir", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Perfil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Activacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cadena_Activacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cadena_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Articulos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Articulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Inicial_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Inicial_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Digito_Final_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Digito_Final_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Impresora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EAN_13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EAN_13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AltoImagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "AltoImagen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AnchoImagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "AnchoImagen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoVisualizacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoVisualizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConVisor", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConVisor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Etiquetas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Etiquetas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_Salir", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Opcion_Salir", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Terminal, Descripcion, Codigo_Perfil, Descripcion_Perfil, Tipo_Precio, Di"& _ 
                "gito_Inicial_Activacion, Digito_Final_Activacion, Cadena_Activacion, Digito_Inic"& _ 
                "ial_Unidades, Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Artic"& _ 
                "ulos, Digito_Inicial_Importe, Digito_Final_Importe, Impresora, EAN_13, AltoImage"& _ 
                "n, AnchoImagen, TipoVisualizacion, ConVisor, Diseno_Etiquetas, PassWord, Opcion_"& _ 
                "Salir FROM BalanzasAutoventa"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsBalanzasAutoventa.BalanzasAutoventaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsBalanzasAutoventa.BalanzasAutoventaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsBalanzasAutoventa.BalanzasAutoventaDataTable = New DsBalanzasAutoventa.BalanzasAutoventaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsBalanzasAutoventa.BalanzasAutoventaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsBalanzasAutoventa) As Integer
            Return Me.Adapter.Update(dataSet, "BalanzasAutoventa")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Descripcion As String, ByVal Original_Codigo_Perfil As Decimal, ByVal Original_Descripcion_Perfil As String, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Digito_Inicial_Activacion As Decimal, ByVal Original_Digito_Final_Activacion As Decimal, ByVal Original_Cadena_Activacion As String, ByVal Original_Digito_Inicial_Unidades As Decimal, ByVal Original_Digito_Final_Unidades As Decimal, ByVal Original_Digito_Inicial_Articulo As Decimal, ByVal Original_Digito_Final_Articulos As Decimal, ByVal Original_Digito_Inicial_Importe As Decimal, ByVal Original_Digito_Final_Importe As Decimal, ByVal Original_Impresora As Decimal, ByVal Original_EAN_13 As Boolean, ByVal Original_AltoImagen As Decimal, ByVal Original_AnchoImagen As Decimal, ByVal Original_TipoVisualizacion As Decimal, ByVal Original_ConVisor As Boolean, ByVal Original_Diseno_Etiquetas As String, ByVal Original_PassWord As String, ByVal Original_Opcion_Salir As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Codigo_Perfil,Decimal)
            If (Original_Descripcion_Perfil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Perfil")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Descripcion_Perfil,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Tipo_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Digito_Inicial_Activacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Digito_Final_Activacion,Decimal)
            If (Original_Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cadena_Activacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Cadena_Activacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Digito_Inicial_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Digito_Final_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Digito_Inicial_Articulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Digito_Final_Articulos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Digito_Inicial_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Digito_Final_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Impresora,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_EAN_13,Boolean)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_AltoImagen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_AnchoImagen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_TipoVisualizacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_ConVisor,Boolean)
            If (Original_Diseno_Etiquetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Etiquetas")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Diseno_Etiquetas,String)
            End If
            If (Original_PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PassWord")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_PassWord,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Opcion_Salir,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Codigo_Perfil As Decimal, ByVal Descripcion_Perfil As String, ByVal Tipo_Precio As Decimal, ByVal Digito_Inicial_Activacion As Decimal, ByVal Digito_Final_Activacion As Decimal, ByVal Cadena_Activacion As String, ByVal Digito_Inicial_Unidades As Decimal, ByVal Digito_Final_Unidades As Decimal, ByVal Digito_Inicial_Articulo As Decimal, ByVal Digito_Final_Articulos As Decimal, ByVal Digito_Inicial_Importe As Decimal, ByVal Digito_Final_Importe As Decimal, ByVal Impresora As Decimal, ByVal EAN_13 As Boolean, ByVal AltoImagen As Decimal, ByVal AnchoImagen As Decimal, ByVal TipoVisualizacion As Decimal, ByVal ConVisor As Boolean, ByVal Diseno_Etiquetas As String, ByVal PassWord As String, ByVal Opcion_Salir As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Codigo_Perfil,Decimal)
            If (Descripcion_Perfil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Perfil")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Descripcion_Perfil,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Tipo_Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Digito_Inicial_Activacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Digito_Final_Activacion,Decimal)
            If (Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cadena_Activacion")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Cadena_Activacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Digito_Inicial_Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Digito_Final_Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Digito_Inicial_Articulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Digito_Final_Articulos,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Digito_Inicial_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Digito_Final_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Impresora,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(EAN_13,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(AltoImagen,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(AnchoImagen,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(TipoVisualizacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(ConVisor,Boolean)
            If (Diseno_Etiquetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Etiquetas")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Diseno_Etiquetas,String)
            End If
            If (PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassWord")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(PassWord,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Opcion_Salir,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Codigo_Perfil As Decimal, ByVal Descripcion_Perfil As String, ByVal Tipo_Precio As Decimal, ByVal Digito_Inicial_Activacion As Decimal, ByVal Digito_Final_Activacion As Decimal, ByVal Cadena_Activacion As String, ByVal Digito_Inicial_Unidades As Decimal, ByVal Digito_Final_Unidades As Decimal, ByVal Digito_Inicial_Articulo As Decimal, ByVal Digito_Final_Articulos As Decimal, ByVal Digito_Inicial_Importe As Decimal, ByVal Digito_Final_Importe As Decimal, ByVal Impresora As Decimal, ByVal EAN_13 As Boolean, ByVal AltoImagen As Decimal, ByVal AnchoImagen As Decimal, ByVal TipoVisualizacion As Decimal, ByVal ConVisor As Boolean, ByVal Diseno_Etiquetas As String, ByVal PassWord As String, ByVal Opcion_Salir As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Descripcion As String, ByVal Original_Codigo_Perfil As Decimal, ByVal Original_Descripcion_Perfil As String, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Digito_Inicial_Activacion As Decimal, ByVal Original_Digito_Final_Activacion As Decimal, ByVal Original_Cadena_Activacion As String, ByVal Original_Digito_Inicial_Unidades As Decimal, ByVal Original_Digito_Final_Unidades As Decimal, ByVal Original_Digito_Inicial_Articulo As Decimal, ByVal Original_Digito_Final_Articulos As Decimal, ByVal Original_Digito_Inicial_Importe As Decimal, ByVal Original_Digito_Final_Importe As Decimal, ByVal Original_Impresora As Decimal, ByVal Original_EAN_13 As Boolean, ByVal Original_AltoImagen As Decimal, ByVal Original_AnchoImagen As Decimal, ByVal Original_TipoVisualizacion As Decimal, ByVal Original_ConVisor As Boolean, ByVal Original_Diseno_Etiquetas As String, ByVal Original_PassWord As String, ByVal Original_Opcion_Salir As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Codigo_Perfil,Decimal)
            If (Descripcion_Perfil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Perfil")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Descripcion_Perfil,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Tipo_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Digito_Inicial_Activacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Digito_Final_Activacion,Decimal)
            If (Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cadena_Activacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Cadena_Activacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Digito_Inicial_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Digito_Final_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Digito_Inicial_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Digito_Final_Articulos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Digito_Inicial_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Digito_Final_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Impresora,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(EAN_13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(AltoImagen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(AnchoImagen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(TipoVisualizacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ConVisor,Boolean)
            If (Diseno_Etiquetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Diseno_Etiquetas")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Diseno_Etiquetas,String)
            End If
            If (PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassWord")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(PassWord,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Opcion_Salir,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Codigo_Perfil,Decimal)
            If (Original_Descripcion_Perfil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Perfil")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Descripcion_Perfil,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Tipo_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Digito_Inicial_Activacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Digito_Final_Activacion,Decimal)
            If (Original_Cadena_Activacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cadena_Activacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Cadena_Activacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Digito_Inicial_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Digito_Final_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Digito_Inicial_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Digito_Final_Articulos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Digito_Inicial_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Digito_Final_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Impresora,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_EAN_13,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_AltoImagen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_AnchoImagen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_TipoVisualizacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_ConVisor,Boolean)
            If (Original_Diseno_Etiquetas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Diseno_Etiquetas")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Diseno_Etiquetas,String)
            End If
            If (Original_PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PassWord")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_PassWord,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Opcion_Salir,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Codigo_Perfil As Decimal, ByVal Descripcion_Perfil As String, ByVal Tipo_Precio As Decimal, ByVal Digito_Inicial_Activacion As Decimal, ByVal Digito_Final_Activacion As Decimal, ByVal Cadena_Activacion As String, ByVal Digito_Inicial_Unidades As Decimal, ByVal Digito_Final_Unidades As Decimal, ByVal Digito_Inicial_Articulo As Decimal, ByVal Digito_Final_Articulos As Decimal, ByVal Digito_Inicial_Importe As Decimal, ByVal Digito_Final_Importe As Decimal, ByVal Impresora As Decimal, ByVal EAN_13 As Boolean, ByVal AltoImagen As Decimal, ByVal AnchoImagen As Decimal, ByVal TipoVisualizacion As Decimal, ByVal ConVisor As Boolean, ByVal Diseno_Etiquetas As String, ByVal PassWord As String, ByVal Opcion_Salir As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Descripcion As String, ByVal Original_Codigo_Perfil As Decimal, ByVal Original_Descripcion_Perfil As String, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Digito_Inicial_Activacion As Decimal, ByVal Original_Digito_Final_Activacion As Decimal, ByVal Original_Cadena_Activacion As String, ByVal Original_Digito_Inicial_Unidades As Decimal, ByVal Original_Digito_Final_Unidades As Decimal, ByVal Original_Digito_Inicial_Articulo As Decimal, ByVal Original_Digito_Final_Articulos As Decimal, ByVal Original_Digito_Inicial_Importe As Decimal, ByVal Original_Digito_Final_Importe As Decimal, ByVal Original_Impresora As Decimal, ByVal Original_EAN_13 As Boolean, ByVal Original_AltoImagen As Decimal, ByVal Original_AnchoImagen As Decimal, ByVal Original_TipoVisualizacion As Decimal, ByVal Original_ConVisor As Boolean, ByVal Original_Diseno_Etiquetas As String, ByVal Original_PassWord As String, ByVal Original_Opcion_Salir As Decimal) As Integer
            Return Me.Update(Original_Terminal, Descripcion, Codigo_Perfil, Descripcion_Perfil, Tipo_Precio, Digito_Inicial_Activacion, Digito_Final_Activacion, Cadena_Activacion, Digito_Inicial_Unidades, Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos, Digito_Inicial_Importe, Digito_Final_Importe, Impresora, EAN_13, AltoImagen, AnchoImagen, TipoVisualizacion, ConVisor, Diseno_Etiquetas, PassWord, Opcion_Salir, Original_Terminal, Original_Descripcion, Original_Codigo_Perfil, Original_Descripcion_Perfil, Original_Tipo_Precio, Original_Digito_Inicial_Activacion, Original_Digito_Final_Activacion, Original_Cadena_Activacion, Original_Digito_Inicial_Unidades, Original_Digito_Final_Unidades, Original_Digito_Inicial_Articulo, Original_Digito_Final_Articulos, Original_Digito_Inicial_Importe, Original_Digito_Final_Importe, Original_Impresora, Original_EAN_13, Original_AltoImagen, Original_AnchoImagen, Original_TipoVisualizacion, Original_ConVisor, Original_Diseno_Etiquetas, Original_PassWord, Original_Opcion_Salir)
        End Function
    End Class
    
End Namespace
