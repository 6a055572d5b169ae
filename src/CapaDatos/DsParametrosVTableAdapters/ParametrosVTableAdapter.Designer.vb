Namespace DsParametrosVTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ParametrosVTableAdapter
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
            tableMapping.DataSetTable = "ParametrosV"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Version", "Version")
            tableMapping.ColumnMappings.Add("Subversion", "Subversion")
            tableMapping.ColumnMappings.Add("ConLicencia", "ConLicencia")
            tableMapping.ColumnMappings.Add("Control_Maquina", "Control_Maquina")
            tableMapping.ColumnMappings.Add("Subcontrol", "Subcontrol")
            tableMapping.ColumnMappings.Add("NumRegistro", "NumRegistro")
            tableMapping.ColumnMappings.Add("NumAplicacion", "NumAplicacion")
            tableMapping.ColumnMappings.Add("NumTipoRed", "NumTipoRed")
            tableMapping.ColumnMappings.Add("Modulos", "Modulos")
            tableMapping.ColumnMappings.Add("TipoLicencia", "TipoLicencia")
            tableMapping.ColumnMappings.Add("NumReinstalacion", "NumReinstalacion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[ParametrosV] WHERE (([Terminal] = @Original_Terminal) AND (["& _ 
                "Fecha] = @Original_Fecha) AND ([Version] = @Original_Version) AND ([Subversion] "& _ 
                "= @Original_Subversion) AND ([ConLicencia] = @Original_ConLicencia) AND ([Contro"& _ 
                "l_Maquina] = @Original_Control_Maquina) AND ([Subcontrol] = @Original_Subcontrol"& _ 
                ") AND ([NumRegistro] = @Original_NumRegistro) AND ([NumAplicacion] = @Original_N"& _ 
                "umAplicacion) AND ([NumTipoRed] = @Original_NumTipoRed) AND ([Modulos] = @Origin"& _ 
                "al_Modulos) AND ([TipoLicencia] = @Original_TipoLicencia) AND ([NumReinstalacion"& _ 
                "] = @Original_NumReinstalacion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Version", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Version", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Subversion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Subversion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConLicencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConLicencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Maquina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Maquina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Subcontrol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subcontrol", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumRegistro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumRegistro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumAplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumAplicacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumTipoRed", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumTipoRed", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Modulos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoLicencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoLicencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumReinstalacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumReinstalacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[ParametrosV] ([Terminal], [Fecha], [Version], [Subversion], [C"& _ 
                "onLicencia], [Control_Maquina], [Subcontrol], [NumRegistro], [NumAplicacion], [N"& _ 
                "umTipoRed], [Modulos], [TipoLicencia], [NumReinstalacion]) VALUES (@Terminal, @F"& _ 
                "echa, @Version, @Subversion, @ConLicencia, @Control_Maquina, @Subcontrol, @NumRe"& _ 
                "gistro, @NumAplicacion, @NumTipoRed, @Modulos, @TipoLicencia, @NumReinstalacion)"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Fecha, Version, Subversion, ConLicencia, Contro"& _ 
                "l_Maquina, Subcontrol, NumRegistro, NumAplicacion, NumTipoRed, Modulos, TipoLice"& _ 
                "ncia, NumReinstalacion FROM ParametrosV WHERE (ConLicencia = @ConLicencia) AND (C"& _ 
                "ontrol_Maquina = @Control_Maquina) AND (Modulos = @Modulos) AND (NumAplicacion = "& _ 
                "@NumAplicacion) AND (NumRegistro = @NumRegistro) AND (NumReinstalacion = @NumRei"& _ 
                "nstalacion) AND (NumTipoRed = @NumTipoRed) AND (Subcontrol = @Subcontrol) AND (S"& _ 
                "ubversion = @Subversion) AND (Terminal = @Terminal) AND (TipoLicencia = @TipoLic"& _ 
                "encia) AND (Version = @Version)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Version", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Version", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subversion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Subversion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConLicencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConLicencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Maquina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Maquina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subcontrol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subcontrol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumRegistro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumRegistro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumAplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumAplicacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumTipoRed", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumTipoRed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Modulos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoLicencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoLicencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumReinstalacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumReinstalacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[ParametrosV] SET [Terminal] = @Terminal, [Fecha] = @Fecha, [Versio"& _ 
                "n] = @Version, [Subversion] = @Subversion, [ConLicencia] = @ConLicencia, [Contro"& _ 
                "l_Maquina] = @Control_Maquina, [Subcontrol] = @Subcontrol, [NumRegistro] = @NumR"& _ 
                "egistro, [NumAplicacion] = @NumAplicacion, [NumTipoRed] = @NumTipoRed, [Modulos]"& _ 
                " = @Modulos, [TipoLicencia] = @TipoLicencia, [NumReinstalacion] = @NumReinstalac"& _ 
                "ion WHERE (([Terminal] = @Original_Terminal) AND ([Fecha] = @Original_Fecha) AND"& _ 
                " ([Version] = @Original_Version) AND ([Subversion] = @Original_Subversion) AND (["& _ 
                "ConLicencia] = @Original_ConLicencia) AND ([Control_Maquina] = @Original_Control_"& _ 
                "Maquina) AND ([Subcontrol] = @Original_Subcontrol) AND ([NumRegistro] = @Origina"& _ 
                "l_NumRegistro) AND ([NumAplicacion] = @Original_NumAplicacion) AND ([NumTipoRed]"& _ 
                " = @Original_NumTipoRed) AND ([Modulos] = @Original_Modulos) AND ([TipoLicencia]"& _ 
                " = @Original_TipoLicencia) AND ([NumReinstalacion] = @Original_NumReinstalacion)"& _ 
                ");"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Fecha, Version, Subversion, ConLicencia, Contr"& _ 
                "ol_Maquina, Subcontrol, NumRegistro, NumAplicacion, NumTipoRed, Modulos, TipoLic"& _ 
                "encia, NumReinstalacion FROM ParametrosV WHERE (ConLicencia = @ConLicencia) AND "& _ 
                "(Control_Maquina = @Control_Maquina) AND (Modulos = @Modulos) AND (NumAplicacion"& _ 
                " = @NumAplicacion) AND (NumRegistro = @NumRegistro) AND (NumReinstalacion = @Num"& _ 
                "Reinstalacion) AND (NumTipoRed = @NumTipoRed) AND (Subcontrol = @Subcontrol) AND"& _ 
                " (Subversion = @Subversion) AND (Terminal = @Terminal) AND (TipoLicencia = @TipoL"& _ 
                "icencia) AND (Version = @Version)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Version", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Version", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subversion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Subversion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConLicencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConLicencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Maquina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Maquina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subcontrol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subcontrol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumRegistro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumRegistro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumAplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumAplicacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumTipoRed", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumTipoRed", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Modulos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modulos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoLicencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoLicencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumReinstalacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumReinstalacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Version", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Version", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Subversion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Subversion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConLicencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConLicencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Maquina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Maquina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Subcontrol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subcontrol", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumRegistro", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumRegistro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumAplicacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumAplicacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumTipoRed", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumTipoRed", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Modulos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modulos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoLicencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TipoLicencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumReinstalacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumReinstalacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Terminal, Fecha, Version, Subversion, ConLicencia, Control_Maquina, Subco"& _ 
                "ntrol, NumRegistro, NumAplicacion, NumTipoRed, Modulos, TipoLicencia, NumReinsta"& _ 
                "lacion FROM dbo.ParametrosV"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsParametrosV.ParametrosVDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsParametrosV.ParametrosVDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsParametrosV.ParametrosVDataTable = New DsParametrosV.ParametrosVDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsParametrosV.ParametrosVDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsParametrosV) As Integer
            Return Me.Adapter.Update(dataSet, "ParametrosV")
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
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Version As Decimal,  _
                    ByVal Original_Subversion As Decimal,  _
                    ByVal Original_ConLicencia As Boolean,  _
                    ByVal Original_Control_Maquina As String,  _
                    ByVal Original_Subcontrol As String,  _
                    ByVal Original_NumRegistro As String,  _
                    ByVal Original_NumAplicacion As String,  _
                    ByVal Original_NumTipoRed As String,  _
                    ByVal Original_Modulos As String,  _
                    ByVal Original_TipoLicencia As Decimal,  _
                    ByVal Original_NumReinstalacion As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Version,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Subversion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ConLicencia,Boolean)
            If (Original_Control_Maquina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Control_Maquina")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Control_Maquina,String)
            End If
            If (Original_Subcontrol Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Subcontrol")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Subcontrol,String)
            End If
            If (Original_NumRegistro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumRegistro")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_NumRegistro,String)
            End If
            If (Original_NumAplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumAplicacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_NumAplicacion,String)
            End If
            If (Original_NumTipoRed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumTipoRed")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_NumTipoRed,String)
            End If
            If (Original_Modulos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Modulos")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Modulos,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_TipoLicencia,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_NumReinstalacion,Decimal)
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
                    ByVal Terminal As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Version As Decimal,  _
                    ByVal Subversion As Decimal,  _
                    ByVal ConLicencia As Boolean,  _
                    ByVal Control_Maquina As String,  _
                    ByVal Subcontrol As String,  _
                    ByVal NumRegistro As String,  _
                    ByVal NumAplicacion As String,  _
                    ByVal NumTipoRed As String,  _
                    ByVal Modulos As String,  _
                    ByVal TipoLicencia As Decimal,  _
                    ByVal NumReinstalacion As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Version,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Subversion,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(ConLicencia,Boolean)
            If (Control_Maquina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Control_Maquina")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Control_Maquina,String)
            End If
            If (Subcontrol Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Subcontrol")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Subcontrol,String)
            End If
            If (NumRegistro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumRegistro")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(NumRegistro,String)
            End If
            If (NumAplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumAplicacion")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(NumAplicacion,String)
            End If
            If (NumTipoRed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumTipoRed")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(NumTipoRed,String)
            End If
            If (Modulos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Modulos")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Modulos,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(TipoLicencia,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(NumReinstalacion,Decimal)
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
                    ByVal Terminal As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Version As Decimal,  _
                    ByVal Subversion As Decimal,  _
                    ByVal ConLicencia As Boolean,  _
                    ByVal Control_Maquina As String,  _
                    ByVal Subcontrol As String,  _
                    ByVal NumRegistro As String,  _
                    ByVal NumAplicacion As String,  _
                    ByVal NumTipoRed As String,  _
                    ByVal Modulos As String,  _
                    ByVal TipoLicencia As Decimal,  _
                    ByVal NumReinstalacion As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Version As Decimal,  _
                    ByVal Original_Subversion As Decimal,  _
                    ByVal Original_ConLicencia As Boolean,  _
                    ByVal Original_Control_Maquina As String,  _
                    ByVal Original_Subcontrol As String,  _
                    ByVal Original_NumRegistro As String,  _
                    ByVal Original_NumAplicacion As String,  _
                    ByVal Original_NumTipoRed As String,  _
                    ByVal Original_Modulos As String,  _
                    ByVal Original_TipoLicencia As Decimal,  _
                    ByVal Original_NumReinstalacion As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Version,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Subversion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ConLicencia,Boolean)
            If (Control_Maquina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Control_Maquina")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Control_Maquina,String)
            End If
            If (Subcontrol Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Subcontrol")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Subcontrol,String)
            End If
            If (NumRegistro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumRegistro")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(NumRegistro,String)
            End If
            If (NumAplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumAplicacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(NumAplicacion,String)
            End If
            If (NumTipoRed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NumTipoRed")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(NumTipoRed,String)
            End If
            If (Modulos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Modulos")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Modulos,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TipoLicencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(NumReinstalacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Version,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Subversion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_ConLicencia,Boolean)
            If (Original_Control_Maquina Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Control_Maquina")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Control_Maquina,String)
            End If
            If (Original_Subcontrol Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Subcontrol")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Subcontrol,String)
            End If
            If (Original_NumRegistro Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumRegistro")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_NumRegistro,String)
            End If
            If (Original_NumAplicacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumAplicacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_NumAplicacion,String)
            End If
            If (Original_NumTipoRed Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NumTipoRed")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_NumTipoRed,String)
            End If
            If (Original_Modulos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Modulos")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Modulos,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_TipoLicencia,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_NumReinstalacion,Decimal)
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
                    ByVal Fecha As Date,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Version As Decimal,  _
                    ByVal Original_Subversion As Decimal,  _
                    ByVal Original_ConLicencia As Boolean,  _
                    ByVal Original_Control_Maquina As String,  _
                    ByVal Original_Subcontrol As String,  _
                    ByVal Original_NumRegistro As String,  _
                    ByVal Original_NumAplicacion As String,  _
                    ByVal Original_NumTipoRed As String,  _
                    ByVal Original_Modulos As String,  _
                    ByVal Original_TipoLicencia As Decimal,  _
                    ByVal Original_NumReinstalacion As Decimal) As Integer
            Return Me.Update(Original_Terminal, Fecha, Original_Version, Original_Subversion, Original_ConLicencia, Original_Control_Maquina, Original_Subcontrol, Original_NumRegistro, Original_NumAplicacion, Original_NumTipoRed, Original_Modulos, Original_TipoLicencia, Original_NumReinstalacion, Original_Terminal, Original_Fecha, Original_Version, Original_Subversion, Original_ConLicencia, Original_Control_Maquina, Original_Subcontrol, Original_NumRegistro, Original_NumAplicacion, Original_NumTipoRed, Original_Modulos, Original_TipoLicencia, Original_NumReinstalacion)
        End Function
    End Class
    
End Namespace
