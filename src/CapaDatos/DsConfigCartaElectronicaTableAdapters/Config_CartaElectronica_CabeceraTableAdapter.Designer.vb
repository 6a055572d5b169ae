Option Strict Off
Option Explicit On

Namespace DsConfigCartaElectronicaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_CartaElectronica_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "Config_CartaElectronica_Cabecera"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Num_Perfil", "Num_Perfil")
            tableMapping.ColumnMappings.Add("Tipo_Precio", "Tipo_Precio")
            tableMapping.ColumnMappings.Add("Numero_de_Mesa", "Numero_de_Mesa")
            tableMapping.ColumnMappings.Add("Envio_a_TPV", "Envio_a_TPV")
            tableMapping.ColumnMappings.Add("Puerto", "Puerto")
            tableMapping.ColumnMappings.Add("PassWord", "PassWord")
            tableMapping.ColumnMappings.Add("Nombre_Establecimiento", "Nombre_Establecimiento")
            tableMapping.ColumnMappings.Add("Ruta_Grafico", "Ruta_Grafico")
            tableMapping.ColumnMappings.Add("Texto_VerAlergenos_Idioma1", "Texto_VerAlergenos_Idioma1")
            tableMapping.ColumnMappings.Add("Texto_VerAlergenos_Idioma2", "Texto_VerAlergenos_Idioma2")
            tableMapping.ColumnMappings.Add("Texto_VerAlergenos_Idioma3", "Texto_VerAlergenos_Idioma3")
            tableMapping.ColumnMappings.Add("Texto_VerAlergenos_Idioma4", "Texto_VerAlergenos_Idioma4")
            tableMapping.ColumnMappings.Add("Texto_Alergenos_Idioma1", "Texto_Alergenos_Idioma1")
            tableMapping.ColumnMappings.Add("Texto_Alergenos_Idioma2", "Texto_Alergenos_Idioma2")
            tableMapping.ColumnMappings.Add("Texto_Alergenos_Idioma3", "Texto_Alergenos_Idioma3")
            tableMapping.ColumnMappings.Add("Texto_Alergenos_Idioma4", "Texto_Alergenos_Idioma4")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_CartaElectronica_Cabecera] WHERE (([Terminal] = @Original_Te"& _ 
                "rminal) AND ([Descripcion] = @Original_Descripcion) AND ([Num_Perfil] = @Origina"& _ 
                "l_Num_Perfil) AND ([Tipo_Precio] = @Original_Tipo_Precio) AND ([Numero_de_Mesa] "& _ 
                "= @Original_Numero_de_Mesa) AND ([Envio_a_TPV] = @Original_Envio_a_TPV) AND ([Pu"& _ 
                "erto] = @Original_Puerto) AND ([PassWord] = @Original_PassWord) AND ([Nombre_Est"& _ 
                "ablecimiento] = @Original_Nombre_Establecimiento) AND ([Ruta_Grafico] = @Origina"& _ 
                "l_Ruta_Grafico) AND ([Texto_VerAlergenos_Idioma1] = @Original_Texto_VerAlergenos"& _ 
                "_Idioma1) AND ([Texto_VerAlergenos_Idioma2] = @Original_Texto_VerAlergenos_Idiom"& _ 
                "a2) AND ([Texto_VerAlergenos_Idioma3] = @Original_Texto_VerAlergenos_Idioma3) AN"& _ 
                "D ([Texto_VerAlergenos_Idioma4] = @Original_Texto_VerAlergenos_Idioma4) AND ([Te"& _ 
                "xto_Alergenos_Idioma1] = @Original_Texto_Alergenos_Idioma1) AND ([Texto_Alergeno"& _ 
                "s_Idioma2] = @Original_Texto_Alergenos_Idioma2) AND ([Texto_Alergenos_Idioma3] ="& _ 
                " @Original_Texto_Alergenos_Idioma3) AND ([Texto_Alergenos_Idioma4] = @Original_T"& _ 
                "exto_Alergenos_Idioma4))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_de_Mesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Numero_de_Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Envio_a_TPV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Envio_a_TPV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_VerAlergenos_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_VerAlergenos_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_VerAlergenos_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_VerAlergenos_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Alergenos_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Alergenos_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Alergenos_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Alergenos_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_CartaElectronica_Cabecera] ([Terminal], [Descripcion], [Num_P"& _ 
                "erfil], [Tipo_Precio], [Numero_de_Mesa], [Envio_a_TPV], [Puerto], [PassWord], [N"& _ 
                "ombre_Establecimiento], [Ruta_Grafico], [Texto_VerAlergenos_Idioma1], [Texto_Ver"& _ 
                "Alergenos_Idioma2], [Texto_VerAlergenos_Idioma3], [Texto_VerAlergenos_Idioma4], "& _ 
                "[Texto_Alergenos_Idioma1], [Texto_Alergenos_Idioma2], [Texto_Alergenos_Idioma3],"& _ 
                " [Texto_Alergenos_Idioma4]) VALUES (@Terminal, @Descripcion, @Num_Perfil, @Tipo_"& _ 
                "Precio, @Numero_de_Mesa, @Envio_a_TPV, @Puerto, @PassWord, @Nombre_Establecimien"& _ 
                "to, @Ruta_Grafico, @Texto_VerAlergenos_Idioma1, @Texto_VerAlergenos_Idioma2, @Te"& _ 
                "xto_VerAlergenos_Idioma3, @Texto_VerAlergenos_Idioma4, @Texto_Alergenos_Idioma1,"& _ 
                " @Texto_Alergenos_Idioma2, @Texto_Alergenos_Idioma3, @Texto_Alergenos_Idioma4);"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Descripcion, Num_Perfil, Tipo_Precio, Numero_de_Me"& _ 
                "sa, Envio_a_TPV, Puerto, PassWord, Nombre_Establecimiento, Ruta_Grafico, Texto_V"& _ 
                "erAlergenos_Idioma1, Texto_VerAlergenos_Idioma2, Texto_VerAlergenos_Idioma3, Tex"& _ 
                "to_VerAlergenos_Idioma4, Texto_Alergenos_Idioma1, Texto_Alergenos_Idioma2, Texto"& _ 
                "_Alergenos_Idioma3, Texto_Alergenos_Idioma4 FROM Config_CartaElectronica_Cabecer"& _ 
                "a WHERE (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_de_Mesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Numero_de_Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Envio_a_TPV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Envio_a_TPV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_VerAlergenos_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_VerAlergenos_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_VerAlergenos_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_VerAlergenos_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Alergenos_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Alergenos_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Alergenos_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Alergenos_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_CartaElectronica_Cabecera] SET [Terminal] = @Terminal, [Descripcio"& _ 
                "n] = @Descripcion, [Num_Perfil] = @Num_Perfil, [Tipo_Precio] = @Tipo_Precio, [Nu"& _ 
                "mero_de_Mesa] = @Numero_de_Mesa, [Envio_a_TPV] = @Envio_a_TPV, [Puerto] = @Puert"& _ 
                "o, [PassWord] = @PassWord, [Nombre_Establecimiento] = @Nombre_Establecimiento, ["& _ 
                "Ruta_Grafico] = @Ruta_Grafico, [Texto_VerAlergenos_Idioma1] = @Texto_VerAlergeno"& _ 
                "s_Idioma1, [Texto_VerAlergenos_Idioma2] = @Texto_VerAlergenos_Idioma2, [Texto_Ve"& _ 
                "rAlergenos_Idioma3] = @Texto_VerAlergenos_Idioma3, [Texto_VerAlergenos_Idioma4] "& _ 
                "= @Texto_VerAlergenos_Idioma4, [Texto_Alergenos_Idioma1] = @Texto_Alergenos_Idio"& _ 
                "ma1, [Texto_Alergenos_Idioma2] = @Texto_Alergenos_Idioma2, [Texto_Alergenos_Idio"& _ 
                "ma3] = @Texto_Alergenos_Idioma3, [Texto_Alergenos_Idioma4] = @Texto_Alergenos_Id"& _ 
                "ioma4 WHERE (([Terminal] = @Original_Terminal) AND ([Descripcion] = @Original_De"& _ 
                "scripcion) AND ([Num_Perfil] = @Original_Num_Perfil) AND ([Tipo_Precio] = @Origin"& _ 
                "al_Tipo_Precio) AND ([Numero_de_Mesa] = @Original_Numero_de_Mesa) AND ([Envio_a_T"& _ 
                "PV] = @Original_Envio_a_TPV) AND ([Puerto] = @Original_Puerto) AND ([PassWord] ="& _ 
                " @Original_PassWord) AND ([Nombre_Establecimiento] = @Original_Nombre_Establecimi"& _ 
                "ento) AND ([Ruta_Grafico] = @Original_Ruta_Grafico) AND ([Texto_VerAlergenos_Idi"& _ 
                "oma1] = @Original_Texto_VerAlergenos_Idioma1) AND ([Texto_VerAlergenos_Idioma2] "& _ 
                "= @Original_Texto_VerAlergenos_Idioma2) AND ([Texto_VerAlergenos_Idioma3] = @Ori"& _ 
                "ginal_Texto_VerAlergenos_Idioma3) AND ([Texto_VerAlergenos_Idioma4] = @Original_"& _ 
                "Texto_VerAlergenos_Idioma4) AND ([Texto_Alergenos_Idioma1] = @Original_Texto_Ale"& _ 
                "rgenos_Idioma1) AND ([Texto_Alergenos_Idioma2] = @Original_Texto_Alergenos_Idiom"& _ 
                "a2) AND ([Texto_Alergenos_Idioma3] = @Original_Texto_Alergenos_Idioma3) AND ([Te"& _ 
                "xto_Alergenos_Idioma4] = @Original_Texto_Alergenos_Idioma4));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Ter"& _ 
                "minal, Descripcion, Num_Perfil, Tipo_Precio, Numero_de_Mesa, Envio_a_TPV, Puerto"& _ 
                ", PassWord, Nombre_Establecimiento, Ruta_Grafico, Texto_VerAlergenos_Idioma1, Te"& _ 
                "xto_VerAlergenos_Idioma2, Texto_VerAlergenos_Idioma3, Texto_VerAlergenos_Idioma4"& _ 
                ", Texto_Alergenos_Idioma1, Texto_Alergenos_Idioma2, Texto_Alergenos_Idioma3, Tex"& _ 
                "to_Alergenos_Idioma4 FROM Config_CartaElectronica_Cabecera WHERE (Terminal = @Te"& _ 
                "rminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_de_Mesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Numero_de_Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Envio_a_TPV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Envio_a_TPV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_VerAlergenos_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_VerAlergenos_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_VerAlergenos_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_VerAlergenos_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Alergenos_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Alergenos_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Alergenos_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Alergenos_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Num_Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_de_Mesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Numero_de_Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Envio_a_TPV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Envio_a_TPV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puerto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Puerto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PassWord", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassWord", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_VerAlergenos_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_VerAlergenos_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_VerAlergenos_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_VerAlergenos_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_VerAlergenos_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Alergenos_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Alergenos_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Alergenos_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Alergenos_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Alergenos_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Descripcion, Num_Perfil, Tipo_Precio, Numero_de_Mesa, Env"& _ 
                "io_a_TPV, Puerto, PassWord, Nombre_Establecimiento, Ruta_Grafico, Texto_VerAlerg"& _ 
                "enos_Idioma1, Texto_VerAlergenos_Idioma2, Texto_VerAlergenos_Idioma3, Texto_VerA"& _ 
                "lergenos_Idioma4, Texto_Alergenos_Idioma1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     Texto_Ale"& _ 
                "rgenos_Idioma2, Texto_Alergenos_Idioma3, Texto_Alergenos_Idioma4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "        Config_CartaElectronica_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigCartaElectronica.Config_CartaElectronica_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigCartaElectronica.Config_CartaElectronica_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigCartaElectronica.Config_CartaElectronica_CabeceraDataTable = New DsConfigCartaElectronica.Config_CartaElectronica_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigCartaElectronica.Config_CartaElectronica_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigCartaElectronica) As Integer
            Return Me.Adapter.Update(dataSet, "Config_CartaElectronica_Cabecera")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Descripcion As String, ByVal Original_Num_Perfil As Decimal, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Numero_de_Mesa As Decimal, ByVal Original_Envio_a_TPV As Decimal, ByVal Original_Puerto As Decimal, ByVal Original_PassWord As String, ByVal Original_Nombre_Establecimiento As String, ByVal Original_Ruta_Grafico As String, ByVal Original_Texto_VerAlergenos_Idioma1 As String, ByVal Original_Texto_VerAlergenos_Idioma2 As String, ByVal Original_Texto_VerAlergenos_Idioma3 As String, ByVal Original_Texto_VerAlergenos_Idioma4 As String, ByVal Original_Texto_Alergenos_Idioma1 As String, ByVal Original_Texto_Alergenos_Idioma2 As String, ByVal Original_Texto_Alergenos_Idioma3 As String, ByVal Original_Texto_Alergenos_Idioma4 As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Num_Perfil,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Tipo_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Numero_de_Mesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Envio_a_TPV,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Puerto,Decimal)
            If (Original_PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PassWord")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PassWord,String)
            End If
            If (Original_Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Establecimiento")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Nombre_Establecimiento,String)
            End If
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Ruta_Grafico,String)
            End If
            If (Original_Texto_VerAlergenos_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_VerAlergenos_Idioma1")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Texto_VerAlergenos_Idioma1,String)
            End If
            If (Original_Texto_VerAlergenos_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_VerAlergenos_Idioma2")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Texto_VerAlergenos_Idioma2,String)
            End If
            If (Original_Texto_VerAlergenos_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_VerAlergenos_Idioma3")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Texto_VerAlergenos_Idioma3,String)
            End If
            If (Original_Texto_VerAlergenos_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_VerAlergenos_Idioma4")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Texto_VerAlergenos_Idioma4,String)
            End If
            If (Original_Texto_Alergenos_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Alergenos_Idioma1")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Texto_Alergenos_Idioma1,String)
            End If
            If (Original_Texto_Alergenos_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Alergenos_Idioma2")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Texto_Alergenos_Idioma2,String)
            End If
            If (Original_Texto_Alergenos_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Alergenos_Idioma3")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Texto_Alergenos_Idioma3,String)
            End If
            If (Original_Texto_Alergenos_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Alergenos_Idioma4")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Texto_Alergenos_Idioma4,String)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Num_Perfil As Decimal, ByVal Tipo_Precio As Decimal, ByVal Numero_de_Mesa As Decimal, ByVal Envio_a_TPV As Decimal, ByVal Puerto As Decimal, ByVal PassWord As String, ByVal Nombre_Establecimiento As String, ByVal Ruta_Grafico As String, ByVal Texto_VerAlergenos_Idioma1 As String, ByVal Texto_VerAlergenos_Idioma2 As String, ByVal Texto_VerAlergenos_Idioma3 As String, ByVal Texto_VerAlergenos_Idioma4 As String, ByVal Texto_Alergenos_Idioma1 As String, ByVal Texto_Alergenos_Idioma2 As String, ByVal Texto_Alergenos_Idioma3 As String, ByVal Texto_Alergenos_Idioma4 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Num_Perfil,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Tipo_Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Numero_de_Mesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Envio_a_TPV,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Puerto,Decimal)
            If (PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassWord")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(PassWord,String)
            End If
            If (Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Establecimiento")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Nombre_Establecimiento,String)
            End If
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Ruta_Grafico,String)
            End If
            If (Texto_VerAlergenos_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_VerAlergenos_Idioma1")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Texto_VerAlergenos_Idioma1,String)
            End If
            If (Texto_VerAlergenos_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_VerAlergenos_Idioma2")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Texto_VerAlergenos_Idioma2,String)
            End If
            If (Texto_VerAlergenos_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_VerAlergenos_Idioma3")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Texto_VerAlergenos_Idioma3,String)
            End If
            If (Texto_VerAlergenos_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_VerAlergenos_Idioma4")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Texto_VerAlergenos_Idioma4,String)
            End If
            If (Texto_Alergenos_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Alergenos_Idioma1")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Texto_Alergenos_Idioma1,String)
            End If
            If (Texto_Alergenos_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Alergenos_Idioma2")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Texto_Alergenos_Idioma2,String)
            End If
            If (Texto_Alergenos_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Alergenos_Idioma3")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Texto_Alergenos_Idioma3,String)
            End If
            If (Texto_Alergenos_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Alergenos_Idioma4")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Texto_Alergenos_Idioma4,String)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Num_Perfil As Decimal, ByVal Tipo_Precio As Decimal, ByVal Numero_de_Mesa As Decimal, ByVal Envio_a_TPV As Decimal, ByVal Puerto As Decimal, ByVal PassWord As String, ByVal Nombre_Establecimiento As String, ByVal Ruta_Grafico As String, ByVal Texto_VerAlergenos_Idioma1 As String, ByVal Texto_VerAlergenos_Idioma2 As String, ByVal Texto_VerAlergenos_Idioma3 As String, ByVal Texto_VerAlergenos_Idioma4 As String, ByVal Texto_Alergenos_Idioma1 As String, ByVal Texto_Alergenos_Idioma2 As String, ByVal Texto_Alergenos_Idioma3 As String, ByVal Texto_Alergenos_Idioma4 As String, ByVal Original_Terminal As Decimal, ByVal Original_Descripcion As String, ByVal Original_Num_Perfil As Decimal, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Numero_de_Mesa As Decimal, ByVal Original_Envio_a_TPV As Decimal, ByVal Original_Puerto As Decimal, ByVal Original_PassWord As String, ByVal Original_Nombre_Establecimiento As String, ByVal Original_Ruta_Grafico As String, ByVal Original_Texto_VerAlergenos_Idioma1 As String, ByVal Original_Texto_VerAlergenos_Idioma2 As String, ByVal Original_Texto_VerAlergenos_Idioma3 As String, ByVal Original_Texto_VerAlergenos_Idioma4 As String, ByVal Original_Texto_Alergenos_Idioma1 As String, ByVal Original_Texto_Alergenos_Idioma2 As String, ByVal Original_Texto_Alergenos_Idioma3 As String, ByVal Original_Texto_Alergenos_Idioma4 As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Num_Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Tipo_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Numero_de_Mesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Envio_a_TPV,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Puerto,Decimal)
            If (PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PassWord")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PassWord,String)
            End If
            If (Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Establecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Nombre_Establecimiento,String)
            End If
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Ruta_Grafico,String)
            End If
            If (Texto_VerAlergenos_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_VerAlergenos_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Texto_VerAlergenos_Idioma1,String)
            End If
            If (Texto_VerAlergenos_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_VerAlergenos_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Texto_VerAlergenos_Idioma2,String)
            End If
            If (Texto_VerAlergenos_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_VerAlergenos_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Texto_VerAlergenos_Idioma3,String)
            End If
            If (Texto_VerAlergenos_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_VerAlergenos_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Texto_VerAlergenos_Idioma4,String)
            End If
            If (Texto_Alergenos_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Alergenos_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Texto_Alergenos_Idioma1,String)
            End If
            If (Texto_Alergenos_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Alergenos_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Texto_Alergenos_Idioma2,String)
            End If
            If (Texto_Alergenos_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Alergenos_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Texto_Alergenos_Idioma3,String)
            End If
            If (Texto_Alergenos_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto_Alergenos_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Texto_Alergenos_Idioma4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Terminal,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Num_Perfil,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Tipo_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Numero_de_Mesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Envio_a_TPV,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Puerto,Decimal)
            If (Original_PassWord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PassWord")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_PassWord,String)
            End If
            If (Original_Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Establecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Nombre_Establecimiento,String)
            End If
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Ruta_Grafico,String)
            End If
            If (Original_Texto_VerAlergenos_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_VerAlergenos_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Texto_VerAlergenos_Idioma1,String)
            End If
            If (Original_Texto_VerAlergenos_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_VerAlergenos_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Texto_VerAlergenos_Idioma2,String)
            End If
            If (Original_Texto_VerAlergenos_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_VerAlergenos_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Texto_VerAlergenos_Idioma3,String)
            End If
            If (Original_Texto_VerAlergenos_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_VerAlergenos_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Texto_VerAlergenos_Idioma4,String)
            End If
            If (Original_Texto_Alergenos_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Alergenos_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Texto_Alergenos_Idioma1,String)
            End If
            If (Original_Texto_Alergenos_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Alergenos_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Texto_Alergenos_Idioma2,String)
            End If
            If (Original_Texto_Alergenos_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Alergenos_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Texto_Alergenos_Idioma3,String)
            End If
            If (Original_Texto_Alergenos_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto_Alergenos_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Texto_Alergenos_Idioma4,String)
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
        Public Overloads Overridable Function Update(ByVal Descripcion As String, ByVal Num_Perfil As Decimal, ByVal Tipo_Precio As Decimal, ByVal Numero_de_Mesa As Decimal, ByVal Envio_a_TPV As Decimal, ByVal Puerto As Decimal, ByVal PassWord As String, ByVal Nombre_Establecimiento As String, ByVal Ruta_Grafico As String, ByVal Texto_VerAlergenos_Idioma1 As String, ByVal Texto_VerAlergenos_Idioma2 As String, ByVal Texto_VerAlergenos_Idioma3 As String, ByVal Texto_VerAlergenos_Idioma4 As String, ByVal Texto_Alergenos_Idioma1 As String, ByVal Texto_Alergenos_Idioma2 As String, ByVal Texto_Alergenos_Idioma3 As String, ByVal Texto_Alergenos_Idioma4 As String, ByVal Original_Terminal As Decimal, ByVal Original_Descripcion As String, ByVal Original_Num_Perfil As Decimal, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Numero_de_Mesa As Decimal, ByVal Original_Envio_a_TPV As Decimal, ByVal Original_Puerto As Decimal, ByVal Original_PassWord As String, ByVal Original_Nombre_Establecimiento As String, ByVal Original_Ruta_Grafico As String, ByVal Original_Texto_VerAlergenos_Idioma1 As String, ByVal Original_Texto_VerAlergenos_Idioma2 As String, ByVal Original_Texto_VerAlergenos_Idioma3 As String, ByVal Original_Texto_VerAlergenos_Idioma4 As String, ByVal Original_Texto_Alergenos_Idioma1 As String, ByVal Original_Texto_Alergenos_Idioma2 As String, ByVal Original_Texto_Alergenos_Idioma3 As String, ByVal Original_Texto_Alergenos_Idioma4 As String) As Integer
            Return Me.Update(Original_Terminal, Descripcion, Num_Perfil, Tipo_Precio, Numero_de_Mesa, Envio_a_TPV, Puerto, PassWord, Nombre_Establecimiento, Ruta_Grafico, Texto_VerAlergenos_Idioma1, Texto_VerAlergenos_Idioma2, Texto_VerAlergenos_Idioma3, Texto_VerAlergenos_Idioma4, Texto_Alergenos_Idioma1, Texto_Alergenos_Idioma2, Texto_Alergenos_Idioma3, Texto_Alergenos_Idioma4, Original_Terminal, Original_Descripcion, Original_Num_Perfil, Original_Tipo_Precio, Original_Numero_de_Mesa, Original_Envio_a_TPV, Original_Puerto, Original_PassWord, Original_Nombre_Establecimiento, Original_Ruta_Grafico, Original_Texto_VerAlergenos_Idioma1, Original_Texto_VerAlergenos_Idioma2, Original_Texto_VerAlergenos_Idioma3, Original_Texto_VerAlergenos_Idioma4, Original_Texto_Alergenos_Idioma1, Original_Texto_Alergenos_Idioma2, Original_Texto_Alergenos_Idioma3, Original_Texto_Alergenos_Idioma4)
        End Function
    End Class
    
End Namespace
