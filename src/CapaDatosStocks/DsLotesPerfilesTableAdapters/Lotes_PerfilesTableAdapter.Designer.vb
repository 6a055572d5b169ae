Option Strict Off
Option Explicit On

Namespace DsLotesPerfilesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Lotes_PerfilesTableAdapter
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
            tableMapping.DataSetTable = "Lotes_Perfiles"
            tableMapping.ColumnMappings.Add("Perfil", "Perfil")
            tableMapping.ColumnMappings.Add("Nombre", "Nombre")
            tableMapping.ColumnMappings.Add("Lote", "Lote")
            tableMapping.ColumnMappings.Add("Fecha_Caducidad", "Fecha_Caducidad")
            tableMapping.ColumnMappings.Add("Caducidad", "Caducidad")
            tableMapping.ColumnMappings.Add("Fecha_Consumo_Pref", "Fecha_Consumo_Pref")
            tableMapping.ColumnMappings.Add("Consumo_Pref", "Consumo_Pref")
            tableMapping.ColumnMappings.Add("Fecha_Envasado", "Fecha_Envasado")
            tableMapping.ColumnMappings.Add("Fecha_Produccion", "Fecha_Produccion")
            tableMapping.ColumnMappings.Add("Lugar_despiece", "Lugar_despiece")
            tableMapping.ColumnMappings.Add("Ruta", "Ruta")
            tableMapping.ColumnMappings.Add("Pregunta1", "Pregunta1")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta1", "Descripcion_Pregunta1")
            tableMapping.ColumnMappings.Add("Pregunta2", "Pregunta2")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta2", "Descripcion_Pregunta2")
            tableMapping.ColumnMappings.Add("Pregunta3", "Pregunta3")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta3", "Descripcion_Pregunta3")
            tableMapping.ColumnMappings.Add("Pregunta4", "Pregunta4")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta4", "Descripcion_Pregunta4")
            tableMapping.ColumnMappings.Add("Pregunta5", "Pregunta5")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta5", "Descripcion_Pregunta5")
            tableMapping.ColumnMappings.Add("Pregunta6", "Pregunta6")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta6", "Descripcion_Pregunta6")
            tableMapping.ColumnMappings.Add("Pregunta7", "Pregunta7")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta7", "Descripcion_Pregunta7")
            tableMapping.ColumnMappings.Add("Pregunta8", "Pregunta8")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta8", "Descripcion_Pregunta8")
            tableMapping.ColumnMappings.Add("Pregunta9", "Pregunta9")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta9", "Descripcion_Pregunta9")
            tableMapping.ColumnMappings.Add("Pregunta10", "Pregunta10")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta10", "Descripcion_Pregunta10")
            tableMapping.ColumnMappings.Add("Pregunta_Extensa", "Pregunta_Extensa")
            tableMapping.ColumnMappings.Add("Descripcion_Pregunta_Extensa", "Descripcion_Pregunta_Extensa")
            tableMapping.ColumnMappings.Add("Ruta_Fichero_Anexo", "Ruta_Fichero_Anexo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Lotes_Perfiles] WHERE (([Perfil] = @Original_Perfil) AND ([Nom"& _ 
                "bre] = @Original_Nombre) AND ([Lote] = @Original_Lote) AND ([Fecha_Caducidad] = "& _ 
                "@Original_Fecha_Caducidad) AND ([Caducidad] = @Original_Caducidad) AND ([Fecha_C"& _ 
                "onsumo_Pref] = @Original_Fecha_Consumo_Pref) AND ([Consumo_Pref] = @Original_Cons"& _ 
                "umo_Pref) AND ([Fecha_Envasado] = @Original_Fecha_Envasado) AND ([Fecha_Producci"& _ 
                "on] = @Original_Fecha_Produccion) AND ([Lugar_despiece] = @Original_Lugar_despiec"& _ 
                "e) AND ([Ruta] = @Original_Ruta) AND ([Pregunta1] = @Original_Pregunta1) AND ([De"& _ 
                "scripcion_Pregunta1] = @Original_Descripcion_Pregunta1) AND ([Pregunta2] = @Origi"& _ 
                "nal_Pregunta2) AND ([Descripcion_Pregunta2] = @Original_Descripcion_Pregunta2) AN"& _ 
                "D ([Pregunta3] = @Original_Pregunta3) AND ([Descripcion_Pregunta3] = @Original_De"& _ 
                "scripcion_Pregunta3) AND ([Pregunta4] = @Original_Pregunta4) AND ([Descripcion_Pr"& _ 
                "egunta4] = @Original_Descripcion_Pregunta4) AND ([Pregunta5] = @Original_Pregunta"& _ 
                "5) AND ([Descripcion_Pregunta5] = @Original_Descripcion_Pregunta5) AND ([Pregunta"& _ 
                "6] = @Original_Pregunta6) AND ([Descripcion_Pregunta6] = @Original_Descripcion_Pr"& _ 
                "egunta6) AND ([Pregunta7] = @Original_Pregunta7) AND ([Descripcion_Pregunta7] = @"& _ 
                "Original_Descripcion_Pregunta7) AND ([Pregunta8] = @Original_Pregunta8) AND ([Des"& _ 
                "cripcion_Pregunta8] = @Original_Descripcion_Pregunta8) AND ([Pregunta9] = @Origin"& _ 
                "al_Pregunta9) AND ([Descripcion_Pregunta9] = @Original_Descripcion_Pregunta9) AND"& _ 
                " ([Pregunta10] = @Original_Pregunta10) AND ([Descripcion_Pregunta10] = @Original"& _ 
                "_Descripcion_Pregunta10) AND ([Pregunta_Extensa] = @Original_Pregunta_Extensa) AN"& _ 
                "D ([Descripcion_Pregunta_Extensa] = @Original_Descripcion_Pregunta_Extensa) AND ("& _ 
                "[Ruta_Fichero_Anexo] = @Original_Ruta_Fichero_Anexo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Envasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Produccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lugar_despiece", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_despiece", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta_Extensa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta_Extensa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta_Extensa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta_Extensa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Fichero_Anexo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Fichero_Anexo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Lotes_Perfiles] ([Perfil], [Nombre], [Lote], [Fecha_Caducidad]"& _ 
                ", [Caducidad], [Fecha_Consumo_Pref], [Consumo_Pref], [Fecha_Envasado], [Fecha_Pr"& _ 
                "oduccion], [Lugar_despiece], [Ruta], [Pregunta1], [Descripcion_Pregunta1], [Preg"& _ 
                "unta2], [Descripcion_Pregunta2], [Pregunta3], [Descripcion_Pregunta3], [Pregunta"& _ 
                "4], [Descripcion_Pregunta4], [Pregunta5], [Descripcion_Pregunta5], [Pregunta6], ["& _ 
                "Descripcion_Pregunta6], [Pregunta7], [Descripcion_Pregunta7], [Pregunta8], [Desc"& _ 
                "ripcion_Pregunta8], [Pregunta9], [Descripcion_Pregunta9], [Pregunta10], [Descrip"& _ 
                "cion_Pregunta10], [Pregunta_Extensa], [Descripcion_Pregunta_Extensa], [Ruta_Fiche"& _ 
                "ro_Anexo]) VALUES (@Perfil, @Nombre, @Lote, @Fecha_Caducidad, @Caducidad, @Fecha"& _ 
                "_Consumo_Pref, @Consumo_Pref, @Fecha_Envasado, @Fecha_Produccion, @Lugar_despiec"& _ 
                "e, @Ruta, @Pregunta1, @Descripcion_Pregunta1, @Pregunta2, @Descripcion_Pregunta2,"& _ 
                " @Pregunta3, @Descripcion_Pregunta3, @Pregunta4, @Descripcion_Pregunta4, @Pregun"& _ 
                "ta5, @Descripcion_Pregunta5, @Pregunta6, @Descripcion_Pregunta6, @Pregunta7, @Des"& _ 
                "cripcion_Pregunta7, @Pregunta8, @Descripcion_Pregunta8, @Pregunta9, @Descripcion_"& _ 
                "Pregunta9, @Pregunta10, @Descripcion_Pregunta10, @Pregunta_Extensa, @Descripcion_"& _ 
                "Pregunta_Extensa, @Ruta_Fichero_Anexo);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Perfil, Nombre, Lote, Fecha_Caducida"& _ 
                "d, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion"& _ 
                ", Lugar_despiece, Ruta, Pregunta1, Descripcion_Pregunta1, Pregunta2, Descripcion"& _ 
                "_Pregunta2, Pregunta3, Descripcion_Pregunta3, Pregunta4, Descripcion_Pregunta4, "& _ 
                "Pregunta5, Descripcion_Pregunta5, Pregunta6, Descripcion_Pregunta6, Pregunta7, De"& _ 
                "scripcion_Pregunta7, Pregunta8, Descripcion_Pregunta8, Pregunta9, Descripcion_Pre"& _ 
                "gunta9, Pregunta10, Descripcion_Pregunta10, Pregunta_Extensa, Descripcion_Pregunt"& _ 
                "a_Extensa, Ruta_Fichero_Anexo FROM Lotes_Perfiles WHERE (Perfil = @Perfil)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Envasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Produccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lugar_despiece", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_despiece", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta_Extensa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta_Extensa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta_Extensa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta_Extensa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Fichero_Anexo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Fichero_Anexo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Lotes_Perfiles] SET [Perfil] = @Perfil, [Nombre] = @Nombre, [Lote] "& _ 
                "= @Lote, [Fecha_Caducidad] = @Fecha_Caducidad, [Caducidad] = @Caducidad, [Fecha_"& _ 
                "Consumo_Pref] = @Fecha_Consumo_Pref, [Consumo_Pref] = @Consumo_Pref, [Fecha_Enva"& _ 
                "sado] = @Fecha_Envasado, [Fecha_Produccion] = @Fecha_Produccion, [Lugar_despiece"& _ 
                "] = @Lugar_despiece, [Ruta] = @Ruta, [Pregunta1] = @Pregunta1, [Descripcion_Preg"& _ 
                "unta1] = @Descripcion_Pregunta1, [Pregunta2] = @Pregunta2, [Descripcion_Pregunta"& _ 
                "2] = @Descripcion_Pregunta2, [Pregunta3] = @Pregunta3, [Descripcion_Pregunta3] ="& _ 
                " @Descripcion_Pregunta3, [Pregunta4] = @Pregunta4, [Descripcion_Pregunta4] = @De"& _ 
                "scripcion_Pregunta4, [Pregunta5] = @Pregunta5, [Descripcion_Pregunta5] = @Descri"& _ 
                "pcion_Pregunta5, [Pregunta6] = @Pregunta6, [Descripcion_Pregunta6] = @Descripcion"& _ 
                "_Pregunta6, [Pregunta7] = @Pregunta7, [Descripcion_Pregunta7] = @Descripcion_Pre"& _ 
                "gunta7, [Pregunta8] = @Pregunta8, [Descripcion_Pregunta8] = @Descripcion_Pregunta"& _ 
                "8, [Pregunta9] = @Pregunta9, [Descripcion_Pregunta9] = @Descripcion_Pregunta9, [P"& _ 
                "regunta10] = @Pregunta10, [Descripcion_Pregunta10] = @Descripcion_Pregunta10, [Pr"& _ 
                "egunta_Extensa] = @Pregunta_Extensa, [Descripcion_Pregunta_Extensa] = @Descripcio"& _ 
                "n_Pregunta_Extensa, [Ruta_Fichero_Anexo] = @Ruta_Fichero_Anexo WHERE (([Perfil] "& _ 
                "= @Original_Perfil) AND ([Nombre] = @Original_Nombre) AND ([Lote] = @Original_Lot"& _ 
                "e) AND ([Fecha_Caducidad] = @Original_Fecha_Caducidad) AND ([Caducidad] = @Origin"& _ 
                "al_Caducidad) AND ([Fecha_Consumo_Pref] = @Original_Fecha_Consumo_Pref) AND ([Con"& _ 
                "sumo_Pref] = @Original_Consumo_Pref) AND ([Fecha_Envasado] = @Original_Fecha_Enva"& _ 
                "sado) AND ([Fecha_Produccion] = @Original_Fecha_Produccion) AND ([Lugar_despiece]"& _ 
                " = @Original_Lugar_despiece) AND ([Ruta] = @Original_Ruta) AND ([Pregunta1] = @Or"& _ 
                "iginal_Pregunta1) AND ([Descripcion_Pregunta1] = @Original_Descripcion_Pregunta1"& _ 
                ") AND ([Pregunta2] = @Original_Pregunta2) AND ([Descripcion_Pregunta2] = @Origin"& _ 
                "al_Descripcion_Pregunta2) AND ([Pregunta3] = @Original_Pregunta3) AND ([Descripci"& _ 
                "on_Pregunta3] = @Original_Descripcion_Pregunta3) AND ([Pregunta4] = @Original_Pre"& _ 
                "gunta4) AND ([Descripcion_Pregunta4] = @Original_Descripcion_Pregunta4) AND ([Pr"& _ 
                "egunta5] = @Original_Pregunta5) AND ([Descripcion_Pregunta5] = @Original_Descripc"& _ 
                "ion_Pregunta5) AND ([Pregunta6] = @Original_Pregunta6) AND ([Descripcion_Pregunta"& _ 
                "6] = @Original_Descripcion_Pregunta6) AND ([Pregunta7] = @Original_Pregunta7) AND"& _ 
                " ([Descripcion_Pregunta7] = @Original_Descripcion_Pregunta7) AND ([Pregunta8] = @"& _ 
                "Original_Pregunta8) AND ([Descripcion_Pregunta8] = @Original_Descripcion_Pregunta"& _ 
                "8) AND ([Pregunta9] = @Original_Pregunta9) AND ([Descripcion_Pregunta9] = @Origin"& _ 
                "al_Descripcion_Pregunta9) AND ([Pregunta10] = @Original_Pregunta10) AND ([Descrip"& _ 
                "cion_Pregunta10] = @Original_Descripcion_Pregunta10) AND ([Pregunta_Extensa] = @O"& _ 
                "riginal_Pregunta_Extensa) AND ([Descripcion_Pregunta_Extensa] = @Original_Descrip"& _ 
                "cion_Pregunta_Extensa) AND ([Ruta_Fichero_Anexo] = @Original_Ruta_Fichero_Anexo))"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Perfil, Nombre, Lote, Fecha_Caducidad, Caducidad, Fecha_"& _ 
                "Consumo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_despiece, Ru"& _ 
                "ta, Pregunta1, Descripcion_Pregunta1, Pregunta2, Descripcion_Pregunta2, Pregunta"& _ 
                "3, Descripcion_Pregunta3, Pregunta4, Descripcion_Pregunta4, Pregunta5, Descripci"& _ 
                "on_Pregunta5, Pregunta6, Descripcion_Pregunta6, Pregunta7, Descripcion_Pregunta7,"& _ 
                " Pregunta8, Descripcion_Pregunta8, Pregunta9, Descripcion_Pregunta9, Pregunta10,"& _ 
                " Descripcion_Pregunta10, Pregunta_Extensa, Descripcion_Pregunta_Extensa, Ruta_Fic"& _ 
                "hero_Anexo FROM Lotes_Perfiles WHERE (Perfil = @Perfil)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Perfil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Envasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Produccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lugar_despiece", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_despiece", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pregunta_Extensa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta_Extensa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Pregunta_Extensa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta_Extensa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Fichero_Anexo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Fichero_Anexo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Perfil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Caducidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Consumo_Pref", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Consumo_Pref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Envasado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Envasado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Produccion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Produccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lugar_despiece", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lugar_despiece", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta10", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pregunta_Extensa", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pregunta_Extensa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Pregunta_Extensa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Pregunta_Extensa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Fichero_Anexo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Fichero_Anexo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_StocksConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Perfil, Nombre, Lote, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Con"& _ 
                "sumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_despiece, Ruta, Pregunta1, De"& _ 
                "scripcion_Pregunta1, Pregunta2, Descripcion_Pregunta2, Pregunta3, Descripcion_Pr"& _ 
                "egunta3, Pregunta4, Descripcion_Pregunta4, Pregunta5, Descripcion_Pregunta5, Preg"& _ 
                "unta6, Descripcion_Pregunta6, Pregunta7, Descripcion_Pregunta7, Pregunta8, Descri"& _ 
                "pcion_Pregunta8, Pregunta9, Descripcion_Pregunta9, Pregunta10, Descripcion_Pregun"& _ 
                "ta10, Pregunta_Extensa, Descripcion_Pregunta_Extensa, Ruta_Fichero_Anexo FROM dbo"& _ 
                ".Lotes_Perfiles"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsLotesPerfiles.Lotes_PerfilesDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsLotesPerfiles.Lotes_PerfilesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsLotesPerfiles.Lotes_PerfilesDataTable = New DsLotesPerfiles.Lotes_PerfilesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsLotesPerfiles.Lotes_PerfilesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsLotesPerfiles) As Integer
            Return Me.Adapter.Update(dataSet, "Lotes_Perfiles")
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
        Public Overloads Overridable Function Delete(ByVal Original_Perfil As Decimal, ByVal Original_Nombre As String, ByVal Original_Lote As Boolean, ByVal Original_Fecha_Caducidad As Boolean, ByVal Original_Caducidad As Boolean, ByVal Original_Fecha_Consumo_Pref As Boolean, ByVal Original_Consumo_Pref As Boolean, ByVal Original_Fecha_Envasado As Boolean, ByVal Original_Fecha_Produccion As Boolean, ByVal Original_Lugar_despiece As Boolean, ByVal Original_Ruta As Boolean, ByVal Original_Pregunta1 As Boolean, ByVal Original_Descripcion_Pregunta1 As String, ByVal Original_Pregunta2 As Boolean, ByVal Original_Descripcion_Pregunta2 As String, ByVal Original_Pregunta3 As Boolean, ByVal Original_Descripcion_Pregunta3 As String, ByVal Original_Pregunta4 As Boolean, ByVal Original_Descripcion_Pregunta4 As String, ByVal Original_Pregunta5 As Boolean, ByVal Original_Descripcion_Pregunta5 As String, ByVal Original_Pregunta6 As Boolean, ByVal Original_Descripcion_Pregunta6 As String, ByVal Original_Pregunta7 As Boolean, ByVal Original_Descripcion_Pregunta7 As String, ByVal Original_Pregunta8 As Boolean, ByVal Original_Descripcion_Pregunta8 As String, ByVal Original_Pregunta9 As Boolean, ByVal Original_Descripcion_Pregunta9 As String, ByVal Original_Pregunta10 As Boolean, ByVal Original_Descripcion_Pregunta10 As String, ByVal Original_Pregunta_Extensa As Boolean, ByVal Original_Descripcion_Pregunta_Extensa As String, ByVal Original_Ruta_Fichero_Anexo As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Perfil,Decimal)
            If (Original_Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Nombre,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Lote,Boolean)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fecha_Caducidad,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Caducidad,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Fecha_Consumo_Pref,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Consumo_Pref,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Fecha_Envasado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Fecha_Produccion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Lugar_despiece,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Ruta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Pregunta1,Boolean)
            If (Original_Descripcion_Pregunta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta1")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Descripcion_Pregunta1,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Pregunta2,Boolean)
            If (Original_Descripcion_Pregunta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta2")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Descripcion_Pregunta2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Pregunta3,Boolean)
            If (Original_Descripcion_Pregunta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta3")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Descripcion_Pregunta3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Pregunta4,Boolean)
            If (Original_Descripcion_Pregunta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta4")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Descripcion_Pregunta4,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Pregunta5,Boolean)
            If (Original_Descripcion_Pregunta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta5")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Descripcion_Pregunta5,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Pregunta6,Boolean)
            If (Original_Descripcion_Pregunta6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta6")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Descripcion_Pregunta6,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Pregunta7,Boolean)
            If (Original_Descripcion_Pregunta7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta7")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Descripcion_Pregunta7,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Pregunta8,Boolean)
            If (Original_Descripcion_Pregunta8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta8")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Descripcion_Pregunta8,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Pregunta9,Boolean)
            If (Original_Descripcion_Pregunta9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta9")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Descripcion_Pregunta9,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Pregunta10,Boolean)
            If (Original_Descripcion_Pregunta10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta10")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Descripcion_Pregunta10,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Pregunta_Extensa,Boolean)
            If (Original_Descripcion_Pregunta_Extensa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta_Extensa")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Descripcion_Pregunta_Extensa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Ruta_Fichero_Anexo,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Perfil As Decimal, ByVal Nombre As String, ByVal Lote As Boolean, ByVal Fecha_Caducidad As Boolean, ByVal Caducidad As Boolean, ByVal Fecha_Consumo_Pref As Boolean, ByVal Consumo_Pref As Boolean, ByVal Fecha_Envasado As Boolean, ByVal Fecha_Produccion As Boolean, ByVal Lugar_despiece As Boolean, ByVal Ruta As Boolean, ByVal Pregunta1 As Boolean, ByVal Descripcion_Pregunta1 As String, ByVal Pregunta2 As Boolean, ByVal Descripcion_Pregunta2 As String, ByVal Pregunta3 As Boolean, ByVal Descripcion_Pregunta3 As String, ByVal Pregunta4 As Boolean, ByVal Descripcion_Pregunta4 As String, ByVal Pregunta5 As Boolean, ByVal Descripcion_Pregunta5 As String, ByVal Pregunta6 As Boolean, ByVal Descripcion_Pregunta6 As String, ByVal Pregunta7 As Boolean, ByVal Descripcion_Pregunta7 As String, ByVal Pregunta8 As Boolean, ByVal Descripcion_Pregunta8 As String, ByVal Pregunta9 As Boolean, ByVal Descripcion_Pregunta9 As String, ByVal Pregunta10 As Boolean, ByVal Descripcion_Pregunta10 As String, ByVal Pregunta_Extensa As Boolean, ByVal Descripcion_Pregunta_Extensa As String, ByVal Ruta_Fichero_Anexo As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Perfil,Decimal)
            If (Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Nombre,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Lote,Boolean)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fecha_Caducidad,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Caducidad,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Fecha_Consumo_Pref,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Consumo_Pref,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Fecha_Envasado,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Fecha_Produccion,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Lugar_despiece,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Ruta,Boolean)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Pregunta1,Boolean)
            If (Descripcion_Pregunta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta1")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Descripcion_Pregunta1,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Pregunta2,Boolean)
            If (Descripcion_Pregunta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta2")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Descripcion_Pregunta2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Pregunta3,Boolean)
            If (Descripcion_Pregunta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta3")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Descripcion_Pregunta3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Pregunta4,Boolean)
            If (Descripcion_Pregunta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta4")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Descripcion_Pregunta4,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Pregunta5,Boolean)
            If (Descripcion_Pregunta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta5")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Descripcion_Pregunta5,String)
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Pregunta6,Boolean)
            If (Descripcion_Pregunta6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta6")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Descripcion_Pregunta6,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Pregunta7,Boolean)
            If (Descripcion_Pregunta7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta7")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Descripcion_Pregunta7,String)
            End If
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Pregunta8,Boolean)
            If (Descripcion_Pregunta8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta8")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Descripcion_Pregunta8,String)
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Pregunta9,Boolean)
            If (Descripcion_Pregunta9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta9")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Descripcion_Pregunta9,String)
            End If
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Pregunta10,Boolean)
            If (Descripcion_Pregunta10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta10")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Descripcion_Pregunta10,String)
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Pregunta_Extensa,Boolean)
            If (Descripcion_Pregunta_Extensa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta_Extensa")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Descripcion_Pregunta_Extensa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Ruta_Fichero_Anexo,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Perfil As Decimal, ByVal Nombre As String, ByVal Lote As Boolean, ByVal Fecha_Caducidad As Boolean, ByVal Caducidad As Boolean, ByVal Fecha_Consumo_Pref As Boolean, ByVal Consumo_Pref As Boolean, ByVal Fecha_Envasado As Boolean, ByVal Fecha_Produccion As Boolean, ByVal Lugar_despiece As Boolean, ByVal Ruta As Boolean, ByVal Pregunta1 As Boolean, ByVal Descripcion_Pregunta1 As String, ByVal Pregunta2 As Boolean, ByVal Descripcion_Pregunta2 As String, ByVal Pregunta3 As Boolean, ByVal Descripcion_Pregunta3 As String, ByVal Pregunta4 As Boolean, ByVal Descripcion_Pregunta4 As String, ByVal Pregunta5 As Boolean, ByVal Descripcion_Pregunta5 As String, ByVal Pregunta6 As Boolean, ByVal Descripcion_Pregunta6 As String, ByVal Pregunta7 As Boolean, ByVal Descripcion_Pregunta7 As String, ByVal Pregunta8 As Boolean, ByVal Descripcion_Pregunta8 As String, ByVal Pregunta9 As Boolean, ByVal Descripcion_Pregunta9 As String, ByVal Pregunta10 As Boolean, ByVal Descripcion_Pregunta10 As String, ByVal Pregunta_Extensa As Boolean, ByVal Descripcion_Pregunta_Extensa As String, ByVal Ruta_Fichero_Anexo As Boolean, ByVal Original_Perfil As Decimal, ByVal Original_Nombre As String, ByVal Original_Lote As Boolean, ByVal Original_Fecha_Caducidad As Boolean, ByVal Original_Caducidad As Boolean, ByVal Original_Fecha_Consumo_Pref As Boolean, ByVal Original_Consumo_Pref As Boolean, ByVal Original_Fecha_Envasado As Boolean, ByVal Original_Fecha_Produccion As Boolean, ByVal Original_Lugar_despiece As Boolean, ByVal Original_Ruta As Boolean, ByVal Original_Pregunta1 As Boolean, ByVal Original_Descripcion_Pregunta1 As String, ByVal Original_Pregunta2 As Boolean, ByVal Original_Descripcion_Pregunta2 As String, ByVal Original_Pregunta3 As Boolean, ByVal Original_Descripcion_Pregunta3 As String, ByVal Original_Pregunta4 As Boolean, ByVal Original_Descripcion_Pregunta4 As String, ByVal Original_Pregunta5 As Boolean, ByVal Original_Descripcion_Pregunta5 As String, ByVal Original_Pregunta6 As Boolean, ByVal Original_Descripcion_Pregunta6 As String, ByVal Original_Pregunta7 As Boolean, ByVal Original_Descripcion_Pregunta7 As String, ByVal Original_Pregunta8 As Boolean, ByVal Original_Descripcion_Pregunta8 As String, ByVal Original_Pregunta9 As Boolean, ByVal Original_Descripcion_Pregunta9 As String, ByVal Original_Pregunta10 As Boolean, ByVal Original_Descripcion_Pregunta10 As String, ByVal Original_Pregunta_Extensa As Boolean, ByVal Original_Descripcion_Pregunta_Extensa As String, ByVal Original_Ruta_Fichero_Anexo As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Perfil,Decimal)
            If (Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Nombre,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Lote,Boolean)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fecha_Caducidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Caducidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Fecha_Consumo_Pref,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Consumo_Pref,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Fecha_Envasado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Fecha_Produccion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Lugar_despiece,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Ruta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Pregunta1,Boolean)
            If (Descripcion_Pregunta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta1")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Descripcion_Pregunta1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Pregunta2,Boolean)
            If (Descripcion_Pregunta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta2")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Descripcion_Pregunta2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Pregunta3,Boolean)
            If (Descripcion_Pregunta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta3")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Descripcion_Pregunta3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Pregunta4,Boolean)
            If (Descripcion_Pregunta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta4")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Descripcion_Pregunta4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Pregunta5,Boolean)
            If (Descripcion_Pregunta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta5")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Descripcion_Pregunta5,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Pregunta6,Boolean)
            If (Descripcion_Pregunta6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta6")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Descripcion_Pregunta6,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Pregunta7,Boolean)
            If (Descripcion_Pregunta7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta7")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Descripcion_Pregunta7,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Pregunta8,Boolean)
            If (Descripcion_Pregunta8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta8")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Descripcion_Pregunta8,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Pregunta9,Boolean)
            If (Descripcion_Pregunta9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta9")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Descripcion_Pregunta9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Pregunta10,Boolean)
            If (Descripcion_Pregunta10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta10")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Descripcion_Pregunta10,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Pregunta_Extensa,Boolean)
            If (Descripcion_Pregunta_Extensa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Pregunta_Extensa")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Descripcion_Pregunta_Extensa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Ruta_Fichero_Anexo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Perfil,Decimal)
            If (Original_Nombre Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Nombre,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Lote,Boolean)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Fecha_Caducidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Caducidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Fecha_Consumo_Pref,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Consumo_Pref,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Fecha_Envasado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Fecha_Produccion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Lugar_despiece,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Ruta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Pregunta1,Boolean)
            If (Original_Descripcion_Pregunta1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta1")
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Descripcion_Pregunta1,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Pregunta2,Boolean)
            If (Original_Descripcion_Pregunta2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta2")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Descripcion_Pregunta2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Pregunta3,Boolean)
            If (Original_Descripcion_Pregunta3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta3")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Descripcion_Pregunta3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Pregunta4,Boolean)
            If (Original_Descripcion_Pregunta4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta4")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Descripcion_Pregunta4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Pregunta5,Boolean)
            If (Original_Descripcion_Pregunta5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta5")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Descripcion_Pregunta5,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Pregunta6,Boolean)
            If (Original_Descripcion_Pregunta6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta6")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Descripcion_Pregunta6,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Pregunta7,Boolean)
            If (Original_Descripcion_Pregunta7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta7")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Descripcion_Pregunta7,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Pregunta8,Boolean)
            If (Original_Descripcion_Pregunta8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta8")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Descripcion_Pregunta8,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Pregunta9,Boolean)
            If (Original_Descripcion_Pregunta9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta9")
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Descripcion_Pregunta9,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Pregunta10,Boolean)
            If (Original_Descripcion_Pregunta10 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta10")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Descripcion_Pregunta10,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Pregunta_Extensa,Boolean)
            If (Original_Descripcion_Pregunta_Extensa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Pregunta_Extensa")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Descripcion_Pregunta_Extensa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Ruta_Fichero_Anexo,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Nombre As String, ByVal Lote As Boolean, ByVal Fecha_Caducidad As Boolean, ByVal Caducidad As Boolean, ByVal Fecha_Consumo_Pref As Boolean, ByVal Consumo_Pref As Boolean, ByVal Fecha_Envasado As Boolean, ByVal Fecha_Produccion As Boolean, ByVal Lugar_despiece As Boolean, ByVal Ruta As Boolean, ByVal Pregunta1 As Boolean, ByVal Descripcion_Pregunta1 As String, ByVal Pregunta2 As Boolean, ByVal Descripcion_Pregunta2 As String, ByVal Pregunta3 As Boolean, ByVal Descripcion_Pregunta3 As String, ByVal Pregunta4 As Boolean, ByVal Descripcion_Pregunta4 As String, ByVal Pregunta5 As Boolean, ByVal Descripcion_Pregunta5 As String, ByVal Pregunta6 As Boolean, ByVal Descripcion_Pregunta6 As String, ByVal Pregunta7 As Boolean, ByVal Descripcion_Pregunta7 As String, ByVal Pregunta8 As Boolean, ByVal Descripcion_Pregunta8 As String, ByVal Pregunta9 As Boolean, ByVal Descripcion_Pregunta9 As String, ByVal Pregunta10 As Boolean, ByVal Descripcion_Pregunta10 As String, ByVal Pregunta_Extensa As Boolean, ByVal Descripcion_Pregunta_Extensa As String, ByVal Ruta_Fichero_Anexo As Boolean, ByVal Original_Perfil As Decimal, ByVal Original_Nombre As String, ByVal Original_Lote As Boolean, ByVal Original_Fecha_Caducidad As Boolean, ByVal Original_Caducidad As Boolean, ByVal Original_Fecha_Consumo_Pref As Boolean, ByVal Original_Consumo_Pref As Boolean, ByVal Original_Fecha_Envasado As Boolean, ByVal Original_Fecha_Produccion As Boolean, ByVal Original_Lugar_despiece As Boolean, ByVal Original_Ruta As Boolean, ByVal Original_Pregunta1 As Boolean, ByVal Original_Descripcion_Pregunta1 As String, ByVal Original_Pregunta2 As Boolean, ByVal Original_Descripcion_Pregunta2 As String, ByVal Original_Pregunta3 As Boolean, ByVal Original_Descripcion_Pregunta3 As String, ByVal Original_Pregunta4 As Boolean, ByVal Original_Descripcion_Pregunta4 As String, ByVal Original_Pregunta5 As Boolean, ByVal Original_Descripcion_Pregunta5 As String, ByVal Original_Pregunta6 As Boolean, ByVal Original_Descripcion_Pregunta6 As String, ByVal Original_Pregunta7 As Boolean, ByVal Original_Descripcion_Pregunta7 As String, ByVal Original_Pregunta8 As Boolean, ByVal Original_Descripcion_Pregunta8 As String, ByVal Original_Pregunta9 As Boolean, ByVal Original_Descripcion_Pregunta9 As String, ByVal Original_Pregunta10 As Boolean, ByVal Original_Descripcion_Pregunta10 As String, ByVal Original_Pregunta_Extensa As Boolean, ByVal Original_Descripcion_Pregunta_Extensa As String, ByVal Original_Ruta_Fichero_Anexo As Boolean) As Integer
            Return Me.Update(Original_Perfil, Nombre, Lote, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_despiece, Ruta, Pregunta1, Descripcion_Pregunta1, Pregunta2, Descripcion_Pregunta2, Pregunta3, Descripcion_Pregunta3, Pregunta4, Descripcion_Pregunta4, Pregunta5, Descripcion_Pregunta5, Pregunta6, Descripcion_Pregunta6, Pregunta7, Descripcion_Pregunta7, Pregunta8, Descripcion_Pregunta8, Pregunta9, Descripcion_Pregunta9, Pregunta10, Descripcion_Pregunta10, Pregunta_Extensa, Descripcion_Pregunta_Extensa, Ruta_Fichero_Anexo, Original_Perfil, Original_Nombre, Original_Lote, Original_Fecha_Caducidad, Original_Caducidad, Original_Fecha_Consumo_Pref, Original_Consumo_Pref, Original_Fecha_Envasado, Original_Fecha_Produccion, Original_Lugar_despiece, Original_Ruta, Original_Pregunta1, Original_Descripcion_Pregunta1, Original_Pregunta2, Original_Descripcion_Pregunta2, Original_Pregunta3, Original_Descripcion_Pregunta3, Original_Pregunta4, Original_Descripcion_Pregunta4, Original_Pregunta5, Original_Descripcion_Pregunta5, Original_Pregunta6, Original_Descripcion_Pregunta6, Original_Pregunta7, Original_Descripcion_Pregunta7, Original_Pregunta8, Original_Descripcion_Pregunta8, Original_Pregunta9, Original_Descripcion_Pregunta9, Original_Pregunta10, Original_Descripcion_Pregunta10, Original_Pregunta_Extensa, Original_Descripcion_Pregunta_Extensa, Original_Ruta_Fichero_Anexo)
        End Function
    End Class
    
End Namespace
