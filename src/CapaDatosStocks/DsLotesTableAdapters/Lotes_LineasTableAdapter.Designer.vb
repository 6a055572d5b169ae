Option Strict Off
Option Explicit On

Namespace DsLotesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Lotes_LineasTableAdapter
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
            tableMapping.DataSetTable = "Lotes_Lineas"
            tableMapping.ColumnMappings.Add("Articulo", "Articulo")
            tableMapping.ColumnMappings.Add("Lote", "Lote")
            tableMapping.ColumnMappings.Add("Fecha_Caducidad", "Fecha_Caducidad")
            tableMapping.ColumnMappings.Add("Caducidad", "Caducidad")
            tableMapping.ColumnMappings.Add("Fecha_Consumo_Pref", "Fecha_Consumo_Pref")
            tableMapping.ColumnMappings.Add("Consumo_Pref", "Consumo_Pref")
            tableMapping.ColumnMappings.Add("Fecha_Envasado", "Fecha_Envasado")
            tableMapping.ColumnMappings.Add("Fecha_Produccion", "Fecha_Produccion")
            tableMapping.ColumnMappings.Add("Lugar_despiece", "Lugar_despiece")
            tableMapping.ColumnMappings.Add("Ruta", "Ruta")
            tableMapping.ColumnMappings.Add("Respuesta1", "Respuesta1")
            tableMapping.ColumnMappings.Add("Respuesta2", "Respuesta2")
            tableMapping.ColumnMappings.Add("Respuesta3", "Respuesta3")
            tableMapping.ColumnMappings.Add("Respuesta4", "Respuesta4")
            tableMapping.ColumnMappings.Add("Respuesta5", "Respuesta5")
            tableMapping.ColumnMappings.Add("Respuesta6", "Respuesta6")
            tableMapping.ColumnMappings.Add("Respuesta7", "Respuesta7")
            tableMapping.ColumnMappings.Add("Respuesta8", "Respuesta8")
            tableMapping.ColumnMappings.Add("Respuesta9", "Respuesta9")
            tableMapping.ColumnMappings.Add("Respuesta10", "Respuesta10")
            tableMapping.ColumnMappings.Add("Respuesta_Extensa", "Respuesta_Extensa")
            tableMapping.ColumnMappings.Add("Ruta_Fichero_Anexo", "Ruta_Fichero_Anexo")
            tableMapping.ColumnMappings.Add("Activo", "Activo")
            tableMapping.ColumnMappings.Add("Fecha_Desactivacion", "Fecha_Desactivacion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Lotes_Lineas] WHERE (([Articulo] = @Original_Articulo) AND ([Lote]"& _ 
                " = @Original_Lote) AND ([Fecha_Caducidad] = @Original_Fecha_Caducidad) AND ([Ca"& _ 
                "ducidad] = @Original_Caducidad) AND ([Fecha_Consumo_Pref] = @Original_Fecha_Con"& _ 
                "sumo_Pref) AND ([Consumo_Pref] = @Original_Consumo_Pref) AND ([Fecha_Envasado] ="& _ 
                " @Original_Fecha_Envasado) AND ([Fecha_Produccion] = @Original_Fecha_Produccion)"& _ 
                " AND ([Lugar_despiece] = @Original_Lugar_despiece) AND ([Ruta] = @Original_Ruta)"& _ 
                " AND ([Respuesta1] = @Original_Respuesta1) AND ([Respuesta2] = @Original_Respues"& _ 
                "ta2) AND ([Respuesta3] = @Original_Respuesta3) AND ([Respuesta4] = @Original_Res"& _ 
                "puesta4) AND ([Respuesta5] = @Original_Respuesta5) AND ([Respuesta6] = @Original"& _ 
                "_Respuesta6) AND ([Respuesta7] = @Original_Respuesta7) AND ([Respuesta8] = @Orig"& _ 
                "inal_Respuesta8) AND ([Respuesta9] = @Original_Respuesta9) AND ([Respuesta10] = "& _ 
                "@Original_Respuesta10) AND ([Respuesta_Extensa] = @Original_Respuesta_Extensa) A"& _ 
                "ND ([Ruta_Fichero_Anexo] = @Original_Ruta_Fichero_Anexo) AND ([Activo] = @Origin"& _ 
                "al_Activo) AND ([Fecha_Desactivacion] = @Original_Fecha_Desactivacion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caducidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Consumo_Pref", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Consumo_Pref", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Envasado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Produccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lugar_despiece", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_despiece", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta_Extensa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta_Extensa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Fichero_Anexo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Fichero_Anexo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Desactivacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Desactivacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Lotes_Lineas] ([Articulo], [Lote], [Fecha_Caducidad], [Caducidad], ["& _ 
                "Fecha_Consumo_Pref], [Consumo_Pref], [Fecha_Envasado], [Fecha_Produccion], [Lugar"& _ 
                "_despiece], [Ruta], [Respuesta1], [Respuesta2], [Respuesta3], [Respuesta4], [Res"& _ 
                "puesta5], [Respuesta6], [Respuesta7], [Respuesta8], [Respuesta9], [Respuesta10],"& _ 
                " [Respuesta_Extensa], [Ruta_Fichero_Anexo], [Activo], [Fecha_Desactivacion]) VAL"& _ 
                "UES (@Articulo, @Lote, @Fecha_Caducidad, @Caducidad, @Fecha_Consumo_Pref, @Consu"& _ 
                "mo_Pref, @Fecha_Envasado, @Fecha_Produccion, @Lugar_despiece, @Ruta, @Respuesta1"& _ 
                ", @Respuesta2, @Respuesta3, @Respuesta4, @Respuesta5, @Respuesta6, @Respuesta7,"& _ 
                " @Respuesta8, @Respuesta9, @Respuesta10, @Respuesta_Extensa, @Ruta_Fichero_Anexo"& _ 
                ", @Activo, @Fecha_Desactivacion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Articulo, Lote"& _ 
                ", Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Envasado, "& _ 
                "Fecha_Produccion, Lugar_despiece, Ruta, Respuesta1, Respuesta2, Respuesta3, Resp"& _ 
                "uesta4, Respuesta5, Respuesta6, Respuesta7, Respuesta8, Respuesta9, Respuesta10,"& _ 
                " Respuesta_Extensa, Ruta_Fichero_Anexo, Activo, Fecha_Desactivacion FROM Lotes_L"& _ 
                "ineas WHERE (Articulo = @Articulo) AND (Lote = @Lote)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caducidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Consumo_Pref", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consumo_Pref", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Envasado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Produccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lugar_despiece", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_despiece", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta_Extensa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta_Extensa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Fichero_Anexo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Fichero_Anexo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Desactivacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Desactivacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Lotes_Lineas] SET [Articulo] = @Articulo, [Lote] = @Lote, [Fecha_Caducida"& _ 
                "d] = @Fecha_Caducidad, [Caducidad] = @Caducidad, [Fecha_Consumo_Pref] = @Fecha_C"& _ 
                "onsumo_Pref, [Consumo_Pref] = @Consumo_Pref, [Fecha_Envasado] = @Fecha_Envasado,"& _ 
                " [Fecha_Produccion] = @Fecha_Produccion, [Lugar_despiece] = @Lugar_despiece, [Ru"& _ 
                "ta] = @Ruta, [Respuesta1] = @Respuesta1, [Respuesta2] = @Respuesta2, [Respuesta3"& _ 
                "] = @Respuesta3, [Respuesta4] = @Respuesta4, [Respuesta5] = @Respuesta5, [Respue"& _ 
                "sta6] = @Respuesta6, [Respuesta7] = @Respuesta7, [Respuesta8] = @Respuesta8, [Re"& _ 
                "spuesta9] = @Respuesta9, [Respuesta10] = @Respuesta10, [Respuesta_Extensa] = @Re"& _ 
                "spuesta_Extensa, [Ruta_Fichero_Anexo] = @Ruta_Fichero_Anexo, [Activo] = @Activo,"& _ 
                " [Fecha_Desactivacion] = @Fecha_Desactivacion WHERE (([Articulo] = @Original_Art"& _ 
                "iculo) AND ([Lote] = @Original_Lote) AND ([Fecha_Caducidad] = @Original_Fecha_Ca"& _ 
                "ducidad) AND ([Caducidad] = @Original_Caducidad) AND ([Fecha_Consumo_Pref] = @Or"& _ 
                "iginal_Fecha_Consumo_Pref) AND ([Consumo_Pref] = @Original_Consumo_Pref) AND ([F"& _ 
                "echa_Envasado] = @Original_Fecha_Envasado) AND ([Fecha_Produccion] = @Original_F"& _ 
                "echa_Produccion) AND ([Lugar_despiece] = @Original_Lugar_despiece) AND ([Ruta] ="& _ 
                " @Original_Ruta) AND ([Respuesta1] = @Original_Respuesta1) AND ([Respuesta2] = @"& _ 
                "Original_Respuesta2) AND ([Respuesta3] = @Original_Respuesta3) AND ([Respuesta4]"& _ 
                " = @Original_Respuesta4) AND ([Respuesta5] = @Original_Respuesta5) AND ([Respues"& _ 
                "ta6] = @Original_Respuesta6) AND ([Respuesta7] = @Original_Respuesta7) AND ([Res"& _ 
                "puesta8] = @Original_Respuesta8) AND ([Respuesta9] = @Original_Respuesta9) AND (["& _ 
                "Respuesta10] = @Original_Respuesta10) AND ([Respuesta_Extensa] = @Original_Respu"& _ 
                "esta_Extensa) AND ([Ruta_Fichero_Anexo] = @Original_Ruta_Fichero_Anexo) AND ([Ac"& _ 
                "tivo] = @Original_Activo) AND ([Fecha_Desactivacion] = @Original_Fecha_Desactivac"& _ 
                "ion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Articulo, Lote, Fecha_Caducidad, Caducidad, Fecha_Cons"& _ 
                "umo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_despiece, Ruta, "& _ 
                "Respuesta1, Respuesta2, Respuesta3, Respuesta4, Respuesta5, Respuesta6, Respuest"& _ 
                "a7, Respuesta8, Respuesta9, Respuesta10, Respuesta_Extensa, Ruta_Fichero_Anexo, "& _ 
                "Activo, Fecha_Desactivacion FROM Lotes_Lineas WHERE (Articulo = @Articulo) AND ("& _ 
                "Lote = @Lote)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caducidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Consumo_Pref", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consumo_Pref", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Envasado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Produccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lugar_despiece", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_despiece", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Respuesta_Extensa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta_Extensa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Fichero_Anexo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Fichero_Anexo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Desactivacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Desactivacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caducidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Consumo_Pref", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Consumo_Pref", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Envasado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Produccion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lugar_despiece", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_despiece", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Respuesta_Extensa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Respuesta_Extensa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Fichero_Anexo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Fichero_Anexo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Desactivacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Desactivacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos_Stocks.My.MySettings.Default.CapaDatos_StocksConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Articulo, Lote, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_P"& _ 
                "ref, Fecha_Envasado, Fecha_Produccion, Lugar_despiece, Ruta, Respuesta1, Respues"& _ 
                "ta2, Respuesta3, Respuesta4, Respuesta5, Respuesta6, Respuesta7, Respuesta8, Res"& _ 
                "puesta9, Respuesta10, Respuesta_Extensa, Ruta_Fichero_Anexo, Activo, Fecha_Desact"& _ 
                "ivacion FROM Lotes_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsLotes.Lotes_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsLotes.Lotes_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsLotes.Lotes_LineasDataTable = New DsLotes.Lotes_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsLotes.Lotes_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsLotes) As Integer
            Return Me.Adapter.Update(dataSet, "Lotes_Lineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Articulo As Decimal, ByVal Original_Lote As String, ByVal Original_Fecha_Caducidad As Date, ByVal Original_Caducidad As String, ByVal Original_Fecha_Consumo_Pref As Date, ByVal Original_Consumo_Pref As String, ByVal Original_Fecha_Envasado As Date, ByVal Original_Fecha_Produccion As Date, ByVal Original_Lugar_despiece As String, ByVal Original_Ruta As String, ByVal Original_Respuesta1 As String, ByVal Original_Respuesta2 As String, ByVal Original_Respuesta3 As String, ByVal Original_Respuesta4 As String, ByVal Original_Respuesta5 As String, ByVal Original_Respuesta6 As String, ByVal Original_Respuesta7 As String, ByVal Original_Respuesta8 As String, ByVal Original_Respuesta9 As String, ByVal Original_Respuesta10 As String, ByVal Original_Respuesta_Extensa As String, ByVal Original_Ruta_Fichero_Anexo As String, ByVal Original_Activo As Boolean, ByVal Original_Fecha_Desactivacion As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Articulo,Decimal)
            If (Original_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Lote,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Fecha_Caducidad,Date)
            If (Original_Caducidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Caducidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Caducidad,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Consumo_Pref,Date)
            If (Original_Consumo_Pref Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Consumo_Pref")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Consumo_Pref,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Fecha_Envasado,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Fecha_Produccion,Date)
            If (Original_Lugar_despiece Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lugar_despiece")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Lugar_despiece,String)
            End If
            If (Original_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Ruta,String)
            End If
            If (Original_Respuesta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta1")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Respuesta1,String)
            End If
            If (Original_Respuesta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta2")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Respuesta2,String)
            End If
            If (Original_Respuesta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta3")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Respuesta3,String)
            End If
            If (Original_Respuesta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta4")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Respuesta4,String)
            End If
            If (Original_Respuesta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta5")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Respuesta5,String)
            End If
            If (Original_Respuesta6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta6")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Respuesta6,String)
            End If
            If (Original_Respuesta7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta7")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Respuesta7,String)
            End If
            If (Original_Respuesta8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta8")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Respuesta8,String)
            End If
            If (Original_Respuesta9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta9")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Respuesta9,String)
            End If
            If (Original_Respuesta10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta10")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Respuesta10,String)
            End If
            If (Original_Respuesta_Extensa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta_Extensa")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Respuesta_Extensa,String)
            End If
            If (Original_Ruta_Fichero_Anexo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Fichero_Anexo")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Ruta_Fichero_Anexo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Activo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Fecha_Desactivacion,Date)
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
        Public Overloads Overridable Function Insert(ByVal Articulo As Decimal, ByVal Lote As String, ByVal Fecha_Caducidad As Date, ByVal Caducidad As String, ByVal Fecha_Consumo_Pref As Date, ByVal Consumo_Pref As String, ByVal Fecha_Envasado As Date, ByVal Fecha_Produccion As Date, ByVal Lugar_despiece As String, ByVal Ruta As String, ByVal Respuesta1 As String, ByVal Respuesta2 As String, ByVal Respuesta3 As String, ByVal Respuesta4 As String, ByVal Respuesta5 As String, ByVal Respuesta6 As String, ByVal Respuesta7 As String, ByVal Respuesta8 As String, ByVal Respuesta9 As String, ByVal Respuesta10 As String, ByVal Respuesta_Extensa As String, ByVal Ruta_Fichero_Anexo As String, ByVal Activo As Boolean, ByVal Fecha_Desactivacion As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Articulo,Decimal)
            If (Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Lote,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Fecha_Caducidad,Date)
            If (Caducidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Caducidad")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Caducidad,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha_Consumo_Pref,Date)
            If (Consumo_Pref Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Consumo_Pref")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Consumo_Pref,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Fecha_Envasado,Date)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Fecha_Produccion,Date)
            If (Lugar_despiece Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lugar_despiece")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Lugar_despiece,String)
            End If
            If (Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Ruta,String)
            End If
            If (Respuesta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta1")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Respuesta1,String)
            End If
            If (Respuesta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta2")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Respuesta2,String)
            End If
            If (Respuesta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta3")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Respuesta3,String)
            End If
            If (Respuesta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta4")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Respuesta4,String)
            End If
            If (Respuesta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta5")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Respuesta5,String)
            End If
            If (Respuesta6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta6")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Respuesta6,String)
            End If
            If (Respuesta7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta7")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Respuesta7,String)
            End If
            If (Respuesta8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta8")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Respuesta8,String)
            End If
            If (Respuesta9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta9")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Respuesta9,String)
            End If
            If (Respuesta10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta10")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Respuesta10,String)
            End If
            If (Respuesta_Extensa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta_Extensa")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Respuesta_Extensa,String)
            End If
            If (Ruta_Fichero_Anexo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Fichero_Anexo")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Ruta_Fichero_Anexo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Activo,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Fecha_Desactivacion,Date)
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
        Public Overloads Overridable Function Update(ByVal Articulo As Decimal, ByVal Lote As String, ByVal Fecha_Caducidad As Date, ByVal Caducidad As String, ByVal Fecha_Consumo_Pref As Date, ByVal Consumo_Pref As String, ByVal Fecha_Envasado As Date, ByVal Fecha_Produccion As Date, ByVal Lugar_despiece As String, ByVal Ruta As String, ByVal Respuesta1 As String, ByVal Respuesta2 As String, ByVal Respuesta3 As String, ByVal Respuesta4 As String, ByVal Respuesta5 As String, ByVal Respuesta6 As String, ByVal Respuesta7 As String, ByVal Respuesta8 As String, ByVal Respuesta9 As String, ByVal Respuesta10 As String, ByVal Respuesta_Extensa As String, ByVal Ruta_Fichero_Anexo As String, ByVal Activo As Boolean, ByVal Fecha_Desactivacion As Date, ByVal Original_Articulo As Decimal, ByVal Original_Lote As String, ByVal Original_Fecha_Caducidad As Date, ByVal Original_Caducidad As String, ByVal Original_Fecha_Consumo_Pref As Date, ByVal Original_Consumo_Pref As String, ByVal Original_Fecha_Envasado As Date, ByVal Original_Fecha_Produccion As Date, ByVal Original_Lugar_despiece As String, ByVal Original_Ruta As String, ByVal Original_Respuesta1 As String, ByVal Original_Respuesta2 As String, ByVal Original_Respuesta3 As String, ByVal Original_Respuesta4 As String, ByVal Original_Respuesta5 As String, ByVal Original_Respuesta6 As String, ByVal Original_Respuesta7 As String, ByVal Original_Respuesta8 As String, ByVal Original_Respuesta9 As String, ByVal Original_Respuesta10 As String, ByVal Original_Respuesta_Extensa As String, ByVal Original_Ruta_Fichero_Anexo As String, ByVal Original_Activo As Boolean, ByVal Original_Fecha_Desactivacion As Date) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Articulo,Decimal)
            If (Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Lote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Fecha_Caducidad,Date)
            If (Caducidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Caducidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Caducidad,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Consumo_Pref,Date)
            If (Consumo_Pref Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Consumo_Pref")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Consumo_Pref,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Fecha_Envasado,Date)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Fecha_Produccion,Date)
            If (Lugar_despiece Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lugar_despiece")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Lugar_despiece,String)
            End If
            If (Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Ruta,String)
            End If
            If (Respuesta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta1")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Respuesta1,String)
            End If
            If (Respuesta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta2")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Respuesta2,String)
            End If
            If (Respuesta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta3")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Respuesta3,String)
            End If
            If (Respuesta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta4")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Respuesta4,String)
            End If
            If (Respuesta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta5")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Respuesta5,String)
            End If
            If (Respuesta6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta6")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Respuesta6,String)
            End If
            If (Respuesta7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta7")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Respuesta7,String)
            End If
            If (Respuesta8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta8")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Respuesta8,String)
            End If
            If (Respuesta9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta9")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Respuesta9,String)
            End If
            If (Respuesta10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta10")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Respuesta10,String)
            End If
            If (Respuesta_Extensa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Respuesta_Extensa")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Respuesta_Extensa,String)
            End If
            If (Ruta_Fichero_Anexo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Fichero_Anexo")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Ruta_Fichero_Anexo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Fecha_Desactivacion,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Articulo,Decimal)
            If (Original_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Lote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Fecha_Caducidad,Date)
            If (Original_Caducidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Caducidad")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Caducidad,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Fecha_Consumo_Pref,Date)
            If (Original_Consumo_Pref Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Consumo_Pref")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Consumo_Pref,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Fecha_Envasado,Date)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Fecha_Produccion,Date)
            If (Original_Lugar_despiece Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lugar_despiece")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Lugar_despiece,String)
            End If
            If (Original_Ruta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Ruta,String)
            End If
            If (Original_Respuesta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta1")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Respuesta1,String)
            End If
            If (Original_Respuesta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta2")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Respuesta2,String)
            End If
            If (Original_Respuesta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta3")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Respuesta3,String)
            End If
            If (Original_Respuesta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta4")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Respuesta4,String)
            End If
            If (Original_Respuesta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta5")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Respuesta5,String)
            End If
            If (Original_Respuesta6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta6")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Respuesta6,String)
            End If
            If (Original_Respuesta7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta7")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Respuesta7,String)
            End If
            If (Original_Respuesta8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta8")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Respuesta8,String)
            End If
            If (Original_Respuesta9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta9")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Respuesta9,String)
            End If
            If (Original_Respuesta10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta10")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Respuesta10,String)
            End If
            If (Original_Respuesta_Extensa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Respuesta_Extensa")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Respuesta_Extensa,String)
            End If
            If (Original_Ruta_Fichero_Anexo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Fichero_Anexo")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Ruta_Fichero_Anexo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Activo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Fecha_Desactivacion,Date)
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
        Public Overloads Overridable Function Update(ByVal Fecha_Caducidad As Date, ByVal Caducidad As String, ByVal Fecha_Consumo_Pref As Date, ByVal Consumo_Pref As String, ByVal Fecha_Envasado As Date, ByVal Fecha_Produccion As Date, ByVal Lugar_despiece As String, ByVal Ruta As String, ByVal Respuesta1 As String, ByVal Respuesta2 As String, ByVal Respuesta3 As String, ByVal Respuesta4 As String, ByVal Respuesta5 As String, ByVal Respuesta6 As String, ByVal Respuesta7 As String, ByVal Respuesta8 As String, ByVal Respuesta9 As String, ByVal Respuesta10 As String, ByVal Respuesta_Extensa As String, ByVal Ruta_Fichero_Anexo As String, ByVal Activo As Boolean, ByVal Fecha_Desactivacion As Date, ByVal Original_Articulo As Decimal, ByVal Original_Lote As String, ByVal Original_Fecha_Caducidad As Date, ByVal Original_Caducidad As String, ByVal Original_Fecha_Consumo_Pref As Date, ByVal Original_Consumo_Pref As String, ByVal Original_Fecha_Envasado As Date, ByVal Original_Fecha_Produccion As Date, ByVal Original_Lugar_despiece As String, ByVal Original_Ruta As String, ByVal Original_Respuesta1 As String, ByVal Original_Respuesta2 As String, ByVal Original_Respuesta3 As String, ByVal Original_Respuesta4 As String, ByVal Original_Respuesta5 As String, ByVal Original_Respuesta6 As String, ByVal Original_Respuesta7 As String, ByVal Original_Respuesta8 As String, ByVal Original_Respuesta9 As String, ByVal Original_Respuesta10 As String, ByVal Original_Respuesta_Extensa As String, ByVal Original_Ruta_Fichero_Anexo As String, ByVal Original_Activo As Boolean, ByVal Original_Fecha_Desactivacion As Date) As Integer
            Return Me.Update(Original_Articulo, Original_Lote, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_despiece, Ruta, Respuesta1, Respuesta2, Respuesta3, Respuesta4, Respuesta5, Respuesta6, Respuesta7, Respuesta8, Respuesta9, Respuesta10, Respuesta_Extensa, Ruta_Fichero_Anexo, Activo, Fecha_Desactivacion, Original_Articulo, Original_Lote, Original_Fecha_Caducidad, Original_Caducidad, Original_Fecha_Consumo_Pref, Original_Consumo_Pref, Original_Fecha_Envasado, Original_Fecha_Produccion, Original_Lugar_despiece, Original_Ruta, Original_Respuesta1, Original_Respuesta2, Original_Respuesta3, Original_Respuesta4, Original_Respuesta5, Original_Respuesta6, Original_Respuesta7, Original_Respuesta8, Original_Respuesta9, Original_Respuesta10, Original_Respuesta_Extensa, Original_Ruta_Fichero_Anexo, Original_Activo, Original_Fecha_Desactivacion)
        End Function
    End Class
    
End Namespace
