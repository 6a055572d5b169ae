Namespace DsArticulosCartaElectronicaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Articulos_CartaElectronica_CabeceraTableAdapter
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
            tableMapping.DataSetTable = "Articulos_CartaElectronica_Cabecera"
            tableMapping.ColumnMappings.Add("Articulo", "Articulo")
            tableMapping.ColumnMappings.Add("Ruta_Grafico", "Ruta_Grafico")
            tableMapping.ColumnMappings.Add("Descripcion_idioma1", "Descripcion_idioma1")
            tableMapping.ColumnMappings.Add("Descripcion_Ampliada_Idioma1", "Descripcion_Ampliada_Idioma1")
            tableMapping.ColumnMappings.Add("Explicacion_Detallada_Idioma1", "Explicacion_Detallada_Idioma1")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma2", "Descripcion_Idioma2")
            tableMapping.ColumnMappings.Add("Descripcion_Ampliada_Idioma2", "Descripcion_Ampliada_Idioma2")
            tableMapping.ColumnMappings.Add("Descripcion_Detallada_Idioma2", "Descripcion_Detallada_Idioma2")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma3", "Descripcion_Idioma3")
            tableMapping.ColumnMappings.Add("Descripcion_Ampliada_Idioma3", "Descripcion_Ampliada_Idioma3")
            tableMapping.ColumnMappings.Add("Descripcion_Detallada_Idioma3", "Descripcion_Detallada_Idioma3")
            tableMapping.ColumnMappings.Add("Descripcion_Idioma4", "Descripcion_Idioma4")
            tableMapping.ColumnMappings.Add("Descripcion_Ampliada_Idioma4", "Descripcion_Ampliada_Idioma4")
            tableMapping.ColumnMappings.Add("Descripcion_Detallada_Idioma4", "Descripcion_Detallada_Idioma4")
            tableMapping.ColumnMappings.Add("Articulo_Con_Alergias", "Articulo_Con_Alergias")
            tableMapping.ColumnMappings.Add("DescAmpliada_Alergias_Idioma1", "DescAmpliada_Alergias_Idioma1")
            tableMapping.ColumnMappings.Add("DescAmpliada_Alergias_Idioma2", "DescAmpliada_Alergias_Idioma2")
            tableMapping.ColumnMappings.Add("DescAmpliada_Alergias_Idioma3", "DescAmpliada_Alergias_Idioma3")
            tableMapping.ColumnMappings.Add("DescAmpliada_Alergias_Idioma4", "DescAmpliada_Alergias_Idioma4")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Articulos_CartaElectronica_Cabecera] WHERE (([Articulo] = @Original"& _ 
                "_Articulo) AND ([Ruta_Grafico] = @Original_Ruta_Grafico) AND ([Descripcion_Ampl"& _ 
                "iada_Idioma1] = @Original_Descripcion_Ampliada_Idioma1) AND ([Descripcion_Amplia"& _ 
                "da_Idioma2] = @Original_Descripcion_Ampliada_Idioma2) AND ([Descripcion_Ampliada"& _ 
                "_Idioma3] = @Original_Descripcion_Ampliada_Idioma3) AND ([Descripcion_Ampliada_I"& _ 
                "dioma4] = @Original_Descripcion_Ampliada_Idioma4) AND ([Descripcion_Detallada_Id"& _ 
                "ioma2] = @Original_Descripcion_Detallada_Idioma2) AND ([Descripcion_Detallada_Idi"& _ 
                "oma3] = @Original_Descripcion_Detallada_Idioma3) AND ([Descripcion_Detallada_Idio"& _ 
                "ma4] = @Original_Descripcion_Detallada_Idioma4) AND ([Descripcion_Idioma2] = @Ori"& _ 
                "ginal_Descripcion_Idioma2) AND ([Descripcion_Idioma3] = @Original_Descripcion_Idi"& _ 
                "oma3) AND ([Descripcion_Idioma4] = @Original_Descripcion_Idioma4) AND ([Descripci"& _ 
                "on_idioma1] = @Original_Descripcion_idioma1) AND ([Explicacion_Detallada_Idioma1]"& _ 
                " = @Original_Explicacion_Detallada_Idioma1) AND ([Articulo_Con_Alergias] = @Orig"& _ 
                "inal_Articulo_Con_Alergias) AND ([DescAmpliada_Alergias_Idioma1] = @Original_Des"& _ 
                "cAmpliada_Alergias_Idioma1) AND ([DescAmpliada_Alergias_Idioma2] = @Original_Des"& _ 
                "cAmpliada_Alergias_Idioma2) AND ([DescAmpliada_Alergias_Idioma3] = @Original_Des"& _ 
                "cAmpliada_Alergias_Idioma3) AND ([DescAmpliada_Alergias_Idioma4] = @Original_Des"& _ 
                "cAmpliada_Alergias_Idioma4))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Detallada_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Detallada_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Detallada_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Explicacion_Detallada_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Explicacion_Detallada_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Con_Alergias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Alergias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescAmpliada_Alergias_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescAmpliada_Alergias_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescAmpliada_Alergias_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescAmpliada_Alergias_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Articulos_CartaElectronica_Cabecera] ([Articulo], [Ruta_Grafico], [D"& _ 
                "escripcion_Ampliada_Idioma1], [Descripcion_Ampliada_Idioma2], [Descripcion_Ampl"& _ 
                "iada_Idioma3], [Descripcion_Ampliada_Idioma4], [Descripcion_Detallada_Idioma2],"& _ 
                " [Descripcion_Detallada_Idioma3], [Descripcion_Detallada_Idioma4], [Descripcion_"& _ 
                "Idioma2], [Descripcion_Idioma3], [Descripcion_Idioma4], [Descripcion_idioma1], ["& _ 
                "Explicacion_Detallada_Idioma1], [Articulo_Con_Alergias], [DescAmpliada_Alergias_"& _ 
                "Idioma1], [DescAmpliada_Alergias_Idioma2], [DescAmpliada_Alergias_Idioma3], [Des"& _ 
                "cAmpliada_Alergias_Idioma4]) VALUES (@Articulo, @Ruta_Grafico, @Descripcion_Ampl"& _ 
                "iada_Idioma1, @Descripcion_Ampliada_Idioma2, @Descripcion_Ampliada_Idioma3, @Des"& _ 
                "cripcion_Ampliada_Idioma4, @Descripcion_Detallada_Idioma2, @Descripcion_Detallad"& _ 
                "a_Idioma3, @Descripcion_Detallada_Idioma4, @Descripcion_Idioma2, @Descripcion_Id"& _ 
                "ioma3, @Descripcion_Idioma4, @Descripcion_idioma1, @Explicacion_Detallada_Idioma"& _ 
                "1, @Articulo_Con_Alergias, @DescAmpliada_Alergias_Idioma1, @DescAmpliada_Alergia"& _ 
                "s_Idioma2, @DescAmpliada_Alergias_Idioma3, @DescAmpliada_Alergias_Idioma4);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Articul"& _ 
                "o, Ruta_Grafico, Descripcion_Ampliada_Idioma1, Descripcion_Ampliada_Idioma2, De"& _ 
                "scripcion_Ampliada_Idioma3, Descripcion_Ampliada_Idioma4, Descripcion_Detallada_"& _ 
                "Idioma2, Descripcion_Detallada_Idioma3, Descripcion_Detallada_Idioma4, Descripci"& _ 
                "on_Idioma2, Descripcion_Idioma3, Descripcion_Idioma4, Descripcion_idioma1, Expli"& _ 
                "cacion_Detallada_Idioma1, Articulo_Con_Alergias, DescAmpliada_Alergias_Idioma1, "& _ 
                "DescAmpliada_Alergias_Idioma2, DescAmpliada_Alergias_Idioma3, DescAmpliada_Alergi"& _ 
                "as_Idioma4 FROM Articulos_CartaElectronica_Cabecera WHERE (Articulo = @Articulo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Detallada_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Detallada_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Detallada_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Explicacion_Detallada_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Explicacion_Detallada_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Con_Alergias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Alergias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescAmpliada_Alergias_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescAmpliada_Alergias_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescAmpliada_Alergias_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescAmpliada_Alergias_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Articulos_CartaElectronica_Cabecera] SET [Articulo] = @Articulo, [Ruta_Gr"& _ 
                "afico] = @Ruta_Grafico, [Descripcion_Ampliada_Idioma1] = @Descripcion_Ampliada_I"& _ 
                "dioma1, [Descripcion_Ampliada_Idioma2] = @Descripcion_Ampliada_Idioma2, [Descrip"& _ 
                "cion_Ampliada_Idioma3] = @Descripcion_Ampliada_Idioma3, [Descripcion_Ampliada_Id"& _ 
                "ioma4] = @Descripcion_Ampliada_Idioma4, [Descripcion_Detallada_Idioma2] = @Descr"& _ 
                "ipcion_Detallada_Idioma2, [Descripcion_Detallada_Idioma3] = @Descripcion_Detalla"& _ 
                "da_Idioma3, [Descripcion_Detallada_Idioma4] = @Descripcion_Detallada_Idioma4, [D"& _ 
                "escripcion_Idioma2] = @Descripcion_Idioma2, [Descripcion_Idioma3] = @Descripcion"& _ 
                "_Idioma3, [Descripcion_Idioma4] = @Descripcion_Idioma4, [Descripcion_idioma1] = "& _ 
                "@Descripcion_idioma1, [Explicacion_Detallada_Idioma1] = @Explicacion_Detallada_I"& _ 
                "dioma1, [Articulo_Con_Alergias] = @Articulo_Con_Alergias, [DescAmpliada_Alergias"& _ 
                "_Idioma1] = @DescAmpliada_Alergias_Idioma1, [DescAmpliada_Alergias_Idioma2] = @De"& _ 
                "scAmpliada_Alergias_Idioma2, [DescAmpliada_Alergias_Idioma3] = @DescAmpliada_Aler"& _ 
                "gias_Idioma3, [DescAmpliada_Alergias_Idioma4] = @DescAmpliada_Alergias_Idioma4 WH"& _ 
                "ERE (([Articulo] = @Original_Articulo) AND ([Ruta_Grafico] = @Original_Ruta_Grafi"& _ 
                "co) AND ([Descripcion_Ampliada_Idioma1] = @Original_Descripcion_Ampliada_Idioma1"& _ 
                ") AND ([Descripcion_Ampliada_Idioma2] = @Original_Descripcion_Ampliada_Idioma2) "& _ 
                "AND ([Descripcion_Ampliada_Idioma3] = @Original_Descripcion_Ampliada_Idioma3) AN"& _ 
                "D ([Descripcion_Ampliada_Idioma4] = @Original_Descripcion_Ampliada_Idioma4) AND "& _ 
                "([Descripcion_Detallada_Idioma2] = @Original_Descripcion_Detallada_Idioma2) AND "& _ 
                "([Descripcion_Detallada_Idioma3] = @Original_Descripcion_Detallada_Idioma3) AND "& _ 
                "([Descripcion_Detallada_Idioma4] = @Original_Descripcion_Detallada_Idioma4) AND "& _ 
                "([Descripcion_Idioma2] = @Original_Descripcion_Idioma2) AND ([Descripcion_Idioma"& _ 
                "3] = @Original_Descripcion_Idioma3) AND ([Descripcion_Idioma4] = @Original_Descr"& _ 
                "ipcion_Idioma4) AND ([Descripcion_idioma1] = @Original_Descripcion_idioma1) AND "& _ 
                "([Explicacion_Detallada_Idioma1] = @Original_Explicacion_Detallada_Idioma1) AND "& _ 
                "([Articulo_Con_Alergias] = @Original_Articulo_Con_Alergias) AND ([DescAmpliada_A"& _ 
                "lergias_Idioma1] = @Original_DescAmpliada_Alergias_Idioma1) AND ([DescAmpliada_A"& _ 
                "lergias_Idioma2] = @Original_DescAmpliada_Alergias_Idioma2) AND ([DescAmpliada_A"& _ 
                "lergias_Idioma3] = @Original_DescAmpliada_Alergias_Idioma3) AND ([DescAmpliada_A"& _ 
                "lergias_Idioma4] = @Original_DescAmpliada_Alergias_Idioma4));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Articulo, Ruta_Grafic"& _ 
                "o, Descripcion_Ampliada_Idioma1, Descripcion_Ampliada_Idioma2, Descripcion_Ampli"& _ 
                "ada_Idioma3, Descripcion_Ampliada_Idioma4, Descripcion_Detallada_Idioma2, Descri"& _ 
                "pcion_Detallada_Idioma3, Descripcion_Detallada_Idioma4, Descripcion_Idioma2, Des"& _ 
                "cripcion_Idioma3, Descripcion_Idioma4, Descripcion_idioma1, Explicacion_Detallad"& _ 
                "a_Idioma1, Articulo_Con_Alergias, DescAmpliada_Alergias_Idioma1, DescAmpliada_Al"& _ 
                "ergias_Idioma2, DescAmpliada_Alergias_Idioma3, DescAmpliada_Alergias_Idioma4 FRO"& _ 
                "M Articulos_CartaElectronica_Cabecera WHERE (Articulo = @Articulo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Detallada_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Detallada_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Detallada_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Explicacion_Detallada_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Explicacion_Detallada_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Con_Alergias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Alergias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescAmpliada_Alergias_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescAmpliada_Alergias_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescAmpliada_Alergias_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescAmpliada_Alergias_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Grafico", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Detallada_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Detallada_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Detallada_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Detallada_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Explicacion_Detallada_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Explicacion_Detallada_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Con_Alergias", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Alergias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescAmpliada_Alergias_Idioma1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescAmpliada_Alergias_Idioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescAmpliada_Alergias_Idioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescAmpliada_Alergias_Idioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescAmpliada_Alergias_Idioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Articulo, Ruta_Grafico, Descripcion_Ampliada_Idioma1, Descripcion_Am"& _ 
                "pliada_Idioma2, Descripcion_Ampliada_Idioma3, Descripcion_Ampliada_Idioma4, Des"& _ 
                "cripcion_Detallada_Idioma2, Descripcion_Detallada_Idioma3, Descripcion_Detallada"& _ 
                "_Idioma4, Descripcion_Idioma2, Descripcion_Idioma3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                " Descripcion_Idioma4, Descripcion_idioma1, Explicacion_Detallada_Idioma1, Articu"& _ 
                "lo_Con_Alergias, DescAmpliada_Alergias_Idioma1, DescAmpliada_Alergias_Idioma2, D"& _ 
                "escAmpliada_Alergias_Idioma3, DescAmpliada_Alergias_Idioma4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM           Ar"& _ 
                "ticulos_CartaElectronica_Cabecera"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsArticulosCartaElectronica.Articulos_CartaElectronica_CabeceraDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsArticulosCartaElectronica.Articulos_CartaElectronica_CabeceraDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsArticulosCartaElectronica.Articulos_CartaElectronica_CabeceraDataTable = New DsArticulosCartaElectronica.Articulos_CartaElectronica_CabeceraDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsArticulosCartaElectronica.Articulos_CartaElectronica_CabeceraDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsArticulosCartaElectronica) As Integer
            Return Me.Adapter.Update(dataSet, "Articulos_CartaElectronica_Cabecera")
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
                    ByVal Original_Ruta_Grafico As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma1 As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma2 As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma3 As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma4 As String,  _
                    ByVal Original_Descripcion_Detallada_Idioma2 As String,  _
                    ByVal Original_Descripcion_Detallada_Idioma3 As String,  _
                    ByVal Original_Descripcion_Detallada_Idioma4 As String,  _
                    ByVal Original_Descripcion_Idioma2 As String,  _
                    ByVal Original_Descripcion_Idioma3 As String,  _
                    ByVal Original_Descripcion_Idioma4 As String,  _
                    ByVal Original_Descripcion_idioma1 As String,  _
                    ByVal Original_Explicacion_Detallada_Idioma1 As String,  _
                    ByVal Original_Articulo_Con_Alergias As Boolean,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma1 As String,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma2 As String,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma3 As String,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma4 As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Articulo,Decimal)
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Ruta_Grafico,String)
            End If
            If (Original_Descripcion_Ampliada_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada_Idioma1")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Descripcion_Ampliada_Idioma1,String)
            End If
            If (Original_Descripcion_Ampliada_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada_Idioma2")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Descripcion_Ampliada_Idioma2,String)
            End If
            If (Original_Descripcion_Ampliada_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada_Idioma3")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Descripcion_Ampliada_Idioma3,String)
            End If
            If (Original_Descripcion_Ampliada_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada_Idioma4")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Descripcion_Ampliada_Idioma4,String)
            End If
            If (Original_Descripcion_Detallada_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Detallada_Idioma2")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Descripcion_Detallada_Idioma2,String)
            End If
            If (Original_Descripcion_Detallada_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Detallada_Idioma3")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Descripcion_Detallada_Idioma3,String)
            End If
            If (Original_Descripcion_Detallada_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Detallada_Idioma4")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Descripcion_Detallada_Idioma4,String)
            End If
            If (Original_Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma2")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Descripcion_Idioma2,String)
            End If
            If (Original_Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma3")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Descripcion_Idioma3,String)
            End If
            If (Original_Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma4")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Descripcion_Idioma4,String)
            End If
            If (Original_Descripcion_idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_idioma1")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Descripcion_idioma1,String)
            End If
            If (Original_Explicacion_Detallada_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Explicacion_Detallada_Idioma1")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Explicacion_Detallada_Idioma1,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Articulo_Con_Alergias,Boolean)
            If (Original_DescAmpliada_Alergias_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescAmpliada_Alergias_Idioma1")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_DescAmpliada_Alergias_Idioma1,String)
            End If
            If (Original_DescAmpliada_Alergias_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescAmpliada_Alergias_Idioma2")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_DescAmpliada_Alergias_Idioma2,String)
            End If
            If (Original_DescAmpliada_Alergias_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescAmpliada_Alergias_Idioma3")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_DescAmpliada_Alergias_Idioma3,String)
            End If
            If (Original_DescAmpliada_Alergias_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescAmpliada_Alergias_Idioma4")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_DescAmpliada_Alergias_Idioma4,String)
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
        Public Overloads Overridable Function Insert( _
                    ByVal Articulo As Decimal,  _
                    ByVal Ruta_Grafico As String,  _
                    ByVal Descripcion_Ampliada_Idioma1 As String,  _
                    ByVal Descripcion_Ampliada_Idioma2 As String,  _
                    ByVal Descripcion_Ampliada_Idioma3 As String,  _
                    ByVal Descripcion_Ampliada_Idioma4 As String,  _
                    ByVal Descripcion_Detallada_Idioma2 As String,  _
                    ByVal Descripcion_Detallada_Idioma3 As String,  _
                    ByVal Descripcion_Detallada_Idioma4 As String,  _
                    ByVal Descripcion_Idioma2 As String,  _
                    ByVal Descripcion_Idioma3 As String,  _
                    ByVal Descripcion_Idioma4 As String,  _
                    ByVal Descripcion_idioma1 As String,  _
                    ByVal Explicacion_Detallada_Idioma1 As String,  _
                    ByVal Articulo_Con_Alergias As Boolean,  _
                    ByVal DescAmpliada_Alergias_Idioma1 As String,  _
                    ByVal DescAmpliada_Alergias_Idioma2 As String,  _
                    ByVal DescAmpliada_Alergias_Idioma3 As String,  _
                    ByVal DescAmpliada_Alergias_Idioma4 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Articulo,Decimal)
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Ruta_Grafico,String)
            End If
            If (Descripcion_Ampliada_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada_Idioma1")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Descripcion_Ampliada_Idioma1,String)
            End If
            If (Descripcion_Ampliada_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada_Idioma2")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Descripcion_Ampliada_Idioma2,String)
            End If
            If (Descripcion_Ampliada_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada_Idioma3")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Descripcion_Ampliada_Idioma3,String)
            End If
            If (Descripcion_Ampliada_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada_Idioma4")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Descripcion_Ampliada_Idioma4,String)
            End If
            If (Descripcion_Detallada_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Detallada_Idioma2")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Descripcion_Detallada_Idioma2,String)
            End If
            If (Descripcion_Detallada_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Detallada_Idioma3")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Descripcion_Detallada_Idioma3,String)
            End If
            If (Descripcion_Detallada_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Detallada_Idioma4")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Descripcion_Detallada_Idioma4,String)
            End If
            If (Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma2")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Descripcion_Idioma2,String)
            End If
            If (Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma3")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Descripcion_Idioma3,String)
            End If
            If (Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma4")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Descripcion_Idioma4,String)
            End If
            If (Descripcion_idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_idioma1")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Descripcion_idioma1,String)
            End If
            If (Explicacion_Detallada_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Explicacion_Detallada_Idioma1")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Explicacion_Detallada_Idioma1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Articulo_Con_Alergias,Boolean)
            If (DescAmpliada_Alergias_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescAmpliada_Alergias_Idioma1")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(DescAmpliada_Alergias_Idioma1,String)
            End If
            If (DescAmpliada_Alergias_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescAmpliada_Alergias_Idioma2")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(DescAmpliada_Alergias_Idioma2,String)
            End If
            If (DescAmpliada_Alergias_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescAmpliada_Alergias_Idioma3")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(DescAmpliada_Alergias_Idioma3,String)
            End If
            If (DescAmpliada_Alergias_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescAmpliada_Alergias_Idioma4")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(DescAmpliada_Alergias_Idioma4,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal Articulo As Decimal,  _
                    ByVal Ruta_Grafico As String,  _
                    ByVal Descripcion_Ampliada_Idioma1 As String,  _
                    ByVal Descripcion_Ampliada_Idioma2 As String,  _
                    ByVal Descripcion_Ampliada_Idioma3 As String,  _
                    ByVal Descripcion_Ampliada_Idioma4 As String,  _
                    ByVal Descripcion_Detallada_Idioma2 As String,  _
                    ByVal Descripcion_Detallada_Idioma3 As String,  _
                    ByVal Descripcion_Detallada_Idioma4 As String,  _
                    ByVal Descripcion_Idioma2 As String,  _
                    ByVal Descripcion_Idioma3 As String,  _
                    ByVal Descripcion_Idioma4 As String,  _
                    ByVal Descripcion_idioma1 As String,  _
                    ByVal Explicacion_Detallada_Idioma1 As String,  _
                    ByVal Articulo_Con_Alergias As Boolean,  _
                    ByVal DescAmpliada_Alergias_Idioma1 As String,  _
                    ByVal DescAmpliada_Alergias_Idioma2 As String,  _
                    ByVal DescAmpliada_Alergias_Idioma3 As String,  _
                    ByVal DescAmpliada_Alergias_Idioma4 As String,  _
                    ByVal Original_Articulo As Decimal,  _
                    ByVal Original_Ruta_Grafico As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma1 As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma2 As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma3 As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma4 As String,  _
                    ByVal Original_Descripcion_Detallada_Idioma2 As String,  _
                    ByVal Original_Descripcion_Detallada_Idioma3 As String,  _
                    ByVal Original_Descripcion_Detallada_Idioma4 As String,  _
                    ByVal Original_Descripcion_Idioma2 As String,  _
                    ByVal Original_Descripcion_Idioma3 As String,  _
                    ByVal Original_Descripcion_Idioma4 As String,  _
                    ByVal Original_Descripcion_idioma1 As String,  _
                    ByVal Original_Explicacion_Detallada_Idioma1 As String,  _
                    ByVal Original_Articulo_Con_Alergias As Boolean,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma1 As String,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma2 As String,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma3 As String,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma4 As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Articulo,Decimal)
            If (Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Ruta_Grafico,String)
            End If
            If (Descripcion_Ampliada_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Descripcion_Ampliada_Idioma1,String)
            End If
            If (Descripcion_Ampliada_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Descripcion_Ampliada_Idioma2,String)
            End If
            If (Descripcion_Ampliada_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Descripcion_Ampliada_Idioma3,String)
            End If
            If (Descripcion_Ampliada_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Descripcion_Ampliada_Idioma4,String)
            End If
            If (Descripcion_Detallada_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Detallada_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Descripcion_Detallada_Idioma2,String)
            End If
            If (Descripcion_Detallada_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Detallada_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Descripcion_Detallada_Idioma3,String)
            End If
            If (Descripcion_Detallada_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Detallada_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Descripcion_Detallada_Idioma4,String)
            End If
            If (Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Descripcion_Idioma2,String)
            End If
            If (Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Descripcion_Idioma3,String)
            End If
            If (Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Descripcion_Idioma4,String)
            End If
            If (Descripcion_idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Descripcion_idioma1,String)
            End If
            If (Explicacion_Detallada_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Explicacion_Detallada_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Explicacion_Detallada_Idioma1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Articulo_Con_Alergias,Boolean)
            If (DescAmpliada_Alergias_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescAmpliada_Alergias_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(DescAmpliada_Alergias_Idioma1,String)
            End If
            If (DescAmpliada_Alergias_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescAmpliada_Alergias_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(DescAmpliada_Alergias_Idioma2,String)
            End If
            If (DescAmpliada_Alergias_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescAmpliada_Alergias_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(DescAmpliada_Alergias_Idioma3,String)
            End If
            If (DescAmpliada_Alergias_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescAmpliada_Alergias_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(DescAmpliada_Alergias_Idioma4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Articulo,Decimal)
            If (Original_Ruta_Grafico Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Grafico")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Ruta_Grafico,String)
            End If
            If (Original_Descripcion_Ampliada_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Descripcion_Ampliada_Idioma1,String)
            End If
            If (Original_Descripcion_Ampliada_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Descripcion_Ampliada_Idioma2,String)
            End If
            If (Original_Descripcion_Ampliada_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Descripcion_Ampliada_Idioma3,String)
            End If
            If (Original_Descripcion_Ampliada_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Descripcion_Ampliada_Idioma4,String)
            End If
            If (Original_Descripcion_Detallada_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Detallada_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Descripcion_Detallada_Idioma2,String)
            End If
            If (Original_Descripcion_Detallada_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Detallada_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Descripcion_Detallada_Idioma3,String)
            End If
            If (Original_Descripcion_Detallada_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Detallada_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Descripcion_Detallada_Idioma4,String)
            End If
            If (Original_Descripcion_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Descripcion_Idioma2,String)
            End If
            If (Original_Descripcion_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Descripcion_Idioma3,String)
            End If
            If (Original_Descripcion_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Descripcion_Idioma4,String)
            End If
            If (Original_Descripcion_idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Descripcion_idioma1,String)
            End If
            If (Original_Explicacion_Detallada_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Explicacion_Detallada_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Explicacion_Detallada_Idioma1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Articulo_Con_Alergias,Boolean)
            If (Original_DescAmpliada_Alergias_Idioma1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescAmpliada_Alergias_Idioma1")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_DescAmpliada_Alergias_Idioma1,String)
            End If
            If (Original_DescAmpliada_Alergias_Idioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescAmpliada_Alergias_Idioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_DescAmpliada_Alergias_Idioma2,String)
            End If
            If (Original_DescAmpliada_Alergias_Idioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescAmpliada_Alergias_Idioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_DescAmpliada_Alergias_Idioma3,String)
            End If
            If (Original_DescAmpliada_Alergias_Idioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescAmpliada_Alergias_Idioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_DescAmpliada_Alergias_Idioma4,String)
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
        Public Overloads Overridable Function Update( _
                    ByVal Ruta_Grafico As String,  _
                    ByVal Descripcion_Ampliada_Idioma1 As String,  _
                    ByVal Descripcion_Ampliada_Idioma2 As String,  _
                    ByVal Descripcion_Ampliada_Idioma3 As String,  _
                    ByVal Descripcion_Ampliada_Idioma4 As String,  _
                    ByVal Descripcion_Detallada_Idioma2 As String,  _
                    ByVal Descripcion_Detallada_Idioma3 As String,  _
                    ByVal Descripcion_Detallada_Idioma4 As String,  _
                    ByVal Descripcion_Idioma2 As String,  _
                    ByVal Descripcion_Idioma3 As String,  _
                    ByVal Descripcion_Idioma4 As String,  _
                    ByVal Descripcion_idioma1 As String,  _
                    ByVal Explicacion_Detallada_Idioma1 As String,  _
                    ByVal Articulo_Con_Alergias As Boolean,  _
                    ByVal DescAmpliada_Alergias_Idioma1 As String,  _
                    ByVal DescAmpliada_Alergias_Idioma2 As String,  _
                    ByVal DescAmpliada_Alergias_Idioma3 As String,  _
                    ByVal DescAmpliada_Alergias_Idioma4 As String,  _
                    ByVal Original_Articulo As Decimal,  _
                    ByVal Original_Ruta_Grafico As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma1 As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma2 As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma3 As String,  _
                    ByVal Original_Descripcion_Ampliada_Idioma4 As String,  _
                    ByVal Original_Descripcion_Detallada_Idioma2 As String,  _
                    ByVal Original_Descripcion_Detallada_Idioma3 As String,  _
                    ByVal Original_Descripcion_Detallada_Idioma4 As String,  _
                    ByVal Original_Descripcion_Idioma2 As String,  _
                    ByVal Original_Descripcion_Idioma3 As String,  _
                    ByVal Original_Descripcion_Idioma4 As String,  _
                    ByVal Original_Descripcion_idioma1 As String,  _
                    ByVal Original_Explicacion_Detallada_Idioma1 As String,  _
                    ByVal Original_Articulo_Con_Alergias As Boolean,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma1 As String,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma2 As String,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma3 As String,  _
                    ByVal Original_DescAmpliada_Alergias_Idioma4 As String) As Integer
            Return Me.Update(Original_Articulo, Ruta_Grafico, Descripcion_Ampliada_Idioma1, Descripcion_Ampliada_Idioma2, Descripcion_Ampliada_Idioma3, Descripcion_Ampliada_Idioma4, Descripcion_Detallada_Idioma2, Descripcion_Detallada_Idioma3, Descripcion_Detallada_Idioma4, Descripcion_Idioma2, Descripcion_Idioma3, Descripcion_Idioma4, Descripcion_idioma1, Explicacion_Detallada_Idioma1, Articulo_Con_Alergias, DescAmpliada_Alergias_Idioma1, DescAmpliada_Alergias_Idioma2, DescAmpliada_Alergias_Idioma3, DescAmpliada_Alergias_Idioma4, Original_Articulo, Original_Ruta_Grafico, Original_Descripcion_Ampliada_Idioma1, Original_Descripcion_Ampliada_Idioma2, Original_Descripcion_Ampliada_Idioma3, Original_Descripcion_Ampliada_Idioma4, Original_Descripcion_Detallada_Idioma2, Original_Descripcion_Detallada_Idioma3, Original_Descripcion_Detallada_Idioma4, Original_Descripcion_Idioma2, Original_Descripcion_Idioma3, Original_Descripcion_Idioma4, Original_Descripcion_idioma1, Original_Explicacion_Detallada_Idioma1, Original_Articulo_Con_Alergias, Original_DescAmpliada_Alergias_Idioma1, Original_DescAmpliada_Alergias_Idioma2, Original_DescAmpliada_Alergias_Idioma3, Original_DescAmpliada_Alergias_Idioma4)
        End Function
    End Class
    
End Namespace
