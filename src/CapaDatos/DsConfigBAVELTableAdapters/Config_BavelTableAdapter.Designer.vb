Option Strict Off
Option Explicit On

Namespace DsConfigBAVELTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_BavelTableAdapter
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
            tableMapping.DataSetTable = "Config_Bavel"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Directorio_Destino", "Directorio_Destino")
            tableMapping.ColumnMappings.Add("Emisor_ID", "Emisor_ID")
            tableMapping.ColumnMappings.Add("Emisor_Nombre_Comercial", "Emisor_Nombre_Comercial")
            tableMapping.ColumnMappings.Add("Emisor_Nombre_Fiscal", "Emisor_Nombre_Fiscal")
            tableMapping.ColumnMappings.Add("Emisor_CIF", "Emisor_CIF")
            tableMapping.ColumnMappings.Add("Emisor_Direccion", "Emisor_Direccion")
            tableMapping.ColumnMappings.Add("Emisor_Poblacion", "Emisor_Poblacion")
            tableMapping.ColumnMappings.Add("Emisor_Provincia", "Emisor_Provincia")
            tableMapping.ColumnMappings.Add("Emisor_CP", "Emisor_CP")
            tableMapping.ColumnMappings.Add("Emisor_Pais", "Emisor_Pais")
            tableMapping.ColumnMappings.Add("Tipo_Servicio", "Tipo_Servicio")
            tableMapping.ColumnMappings.Add("Comentario1", "Comentario1")
            tableMapping.ColumnMappings.Add("Comentario2", "Comentario2")
            tableMapping.ColumnMappings.Add("Comentario3", "Comentario3")
            tableMapping.ColumnMappings.Add("Tipo_Envio", "Tipo_Envio")
            tableMapping.ColumnMappings.Add("Login_Usuario", "Login_Usuario")
            tableMapping.ColumnMappings.Add("Login_Password", "Login_Password")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_Bavel] WHERE (([Codigo] = @Original_Codigo) AND ([Directorio_"& _ 
                "Destino] = @Original_Directorio_Destino) AND ([Emisor_ID] = @Original_Emisor_ID)"& _ 
                " AND ([Emisor_Nombre_Comercial] = @Original_Emisor_Nombre_Comercial) AND ([Emiso"& _ 
                "r_Nombre_Fiscal] = @Original_Emisor_Nombre_Fiscal) AND ([Emisor_CIF] = @Original"& _ 
                "_Emisor_CIF) AND ([Emisor_Direccion] = @Original_Emisor_Direccion) AND ([Emisor_"& _ 
                "Poblacion] = @Original_Emisor_Poblacion) AND ([Emisor_Provincia] = @Original_Emi"& _ 
                "sor_Provincia) AND ([Emisor_CP] = @Original_Emisor_CP) AND ([Emisor_Pais] = @Ori"& _ 
                "ginal_Emisor_Pais) AND ([Tipo_Servicio] = @Original_Tipo_Servicio) AND ([Comentar"& _ 
                "io1] = @Original_Comentario1) AND ([Comentario2] = @Original_Comentario2) AND (["& _ 
                "Comentario3] = @Original_Comentario3) AND ([Tipo_Envio] = @Original_Tipo_Envio) A"& _ 
                "ND ([Login_Usuario] = @Original_Login_Usuario) AND ([Login_Password] = @Original"& _ 
                "_Login_Password))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Directorio_Destino", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Directorio_Destino", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Nombre_Comercial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Nombre_Fiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Nombre_Fiscal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_CIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_CIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Provincia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_CP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_CP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Pais", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Servicio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Servicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Envio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Login_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login_Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Login_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login_Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_Bavel] ([Codigo], [Directorio_Destino], [Emisor_ID], [Emisor_"& _ 
                "Nombre_Comercial], [Emisor_Nombre_Fiscal], [Emisor_CIF], [Emisor_Direccion], [Em"& _ 
                "isor_Poblacion], [Emisor_Provincia], [Emisor_CP], [Emisor_Pais], [Tipo_Servicio]"& _ 
                ", [Comentario1], [Comentario2], [Comentario3], [Tipo_Envio], [Login_Usuario], [Lo"& _ 
                "gin_Password]) VALUES (@Codigo, @Directorio_Destino, @Emisor_ID, @Emisor_Nombre_"& _ 
                "Comercial, @Emisor_Nombre_Fiscal, @Emisor_CIF, @Emisor_Direccion, @Emisor_Poblac"& _ 
                "ion, @Emisor_Provincia, @Emisor_CP, @Emisor_Pais, @Tipo_Servicio, @Comentario1, "& _ 
                "@Comentario2, @Comentario3, @Tipo_Envio, @Login_Usuario, @Login_Password);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Directo"& _ 
                "rio_Destino, Emisor_ID, Emisor_Nombre_Comercial, Emisor_Nombre_Fiscal, Emisor_CI"& _ 
                "F, Emisor_Direccion, Emisor_Poblacion, Emisor_Provincia, Emisor_CP, Emisor_Pais, "& _ 
                "Tipo_Servicio, Comentario1, Comentario2, Comentario3, Tipo_Envio, Login_Usuario,"& _ 
                " Login_Password FROM Config_Bavel WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Directorio_Destino", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Directorio_Destino", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Nombre_Comercial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Nombre_Fiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Nombre_Fiscal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_CIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_CIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Provincia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_CP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_CP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Pais", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Servicio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Servicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Envio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Login_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login_Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Login_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login_Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_Bavel] SET [Codigo] = @Codigo, [Directorio_Destino] = @Directorio_"& _ 
                "Destino, [Emisor_ID] = @Emisor_ID, [Emisor_Nombre_Comercial] = @Emisor_Nombre_Co"& _ 
                "mercial, [Emisor_Nombre_Fiscal] = @Emisor_Nombre_Fiscal, [Emisor_CIF] = @Emisor_"& _ 
                "CIF, [Emisor_Direccion] = @Emisor_Direccion, [Emisor_Poblacion] = @Emisor_Poblac"& _ 
                "ion, [Emisor_Provincia] = @Emisor_Provincia, [Emisor_CP] = @Emisor_CP, [Emisor_P"& _ 
                "ais] = @Emisor_Pais, [Tipo_Servicio] = @Tipo_Servicio, [Comentario1] = @Comentar"& _ 
                "io1, [Comentario2] = @Comentario2, [Comentario3] = @Comentario3, [Tipo_Envio] = @"& _ 
                "Tipo_Envio, [Login_Usuario] = @Login_Usuario, [Login_Password] = @Login_Password"& _ 
                " WHERE (([Codigo] = @Original_Codigo) AND ([Directorio_Destino] = @Original_Dire"& _ 
                "ctorio_Destino) AND ([Emisor_ID] = @Original_Emisor_ID) AND ([Emisor_Nombre_Come"& _ 
                "rcial] = @Original_Emisor_Nombre_Comercial) AND ([Emisor_Nombre_Fiscal] = @Origi"& _ 
                "nal_Emisor_Nombre_Fiscal) AND ([Emisor_CIF] = @Original_Emisor_CIF) AND ([Emisor"& _ 
                "_Direccion] = @Original_Emisor_Direccion) AND ([Emisor_Poblacion] = @Original_Em"& _ 
                "isor_Poblacion) AND ([Emisor_Provincia] = @Original_Emisor_Provincia) AND ([Emis"& _ 
                "or_CP] = @Original_Emisor_CP) AND ([Emisor_Pais] = @Original_Emisor_Pais) AND (["& _ 
                "Tipo_Servicio] = @Original_Tipo_Servicio) AND ([Comentario1] = @Original_Comentar"& _ 
                "io1) AND ([Comentario2] = @Original_Comentario2) AND ([Comentario3] = @Original_"& _ 
                "Comentario3) AND ([Tipo_Envio] = @Original_Tipo_Envio) AND ([Login_Usuario] = @Or"& _ 
                "iginal_Login_Usuario) AND ([Login_Password] = @Original_Login_Password));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Directorio"& _ 
                "_Destino, Emisor_ID, Emisor_Nombre_Comercial, Emisor_Nombre_Fiscal, Emisor_CIF, "& _ 
                "Emisor_Direccion, Emisor_Poblacion, Emisor_Provincia, Emisor_CP, Emisor_Pais, Tip"& _ 
                "o_Servicio, Comentario1, Comentario2, Comentario3, Tipo_Envio, Login_Usuario, Lo"& _ 
                "gin_Password FROM Config_Bavel WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Directorio_Destino", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Directorio_Destino", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Nombre_Comercial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Nombre_Fiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Nombre_Fiscal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_CIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_CIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Provincia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_CP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_CP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emisor_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Pais", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Servicio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Servicio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Envio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Login_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login_Usuario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Login_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login_Password", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Directorio_Destino", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Directorio_Destino", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_ID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Nombre_Comercial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Nombre_Fiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Nombre_Fiscal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_CIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_CIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Provincia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_CP", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_CP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emisor_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emisor_Pais", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Servicio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Servicio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Envio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Login_Usuario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login_Usuario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Login_Password", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Login_Password", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Directorio_Destino, Emisor_ID, Emisor_Nombre_Comercial, "& _ 
                "Emisor_Nombre_Fiscal, Emisor_CIF, Emisor_Direccion, Emisor_Poblacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "      Emisor_Provincia, Emisor_CP, Emisor_Pais, Tipo_Servicio, Comentario1, Comen"& _ 
                "tario2, Comentario3, Tipo_Envio, Login_Usuario, Login_Password"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_Bavel"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigBAVEL.Config_BavelDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigBAVEL.Config_BavelDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigBAVEL.Config_BavelDataTable = New DsConfigBAVEL.Config_BavelDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigBAVEL.Config_BavelDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigBAVEL) As Integer
            Return Me.Adapter.Update(dataSet, "Config_Bavel")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Directorio_Destino As String, ByVal Original_Emisor_ID As String, ByVal Original_Emisor_Nombre_Comercial As String, ByVal Original_Emisor_Nombre_Fiscal As String, ByVal Original_Emisor_CIF As String, ByVal Original_Emisor_Direccion As String, ByVal Original_Emisor_Poblacion As String, ByVal Original_Emisor_Provincia As String, ByVal Original_Emisor_CP As String, ByVal Original_Emisor_Pais As String, ByVal Original_Tipo_Servicio As Decimal, ByVal Original_Comentario1 As String, ByVal Original_Comentario2 As String, ByVal Original_Comentario3 As String, ByVal Original_Tipo_Envio As Decimal, ByVal Original_Login_Usuario As String, ByVal Original_Login_Password As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Directorio_Destino Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Directorio_Destino")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Directorio_Destino,String)
            End If
            If (Original_Emisor_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_ID")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Emisor_ID,String)
            End If
            If (Original_Emisor_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Nombre_Comercial")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Emisor_Nombre_Comercial,String)
            End If
            If (Original_Emisor_Nombre_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Nombre_Fiscal")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Emisor_Nombre_Fiscal,String)
            End If
            If (Original_Emisor_CIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_CIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Emisor_CIF,String)
            End If
            If (Original_Emisor_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Direccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Emisor_Direccion,String)
            End If
            If (Original_Emisor_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Poblacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Emisor_Poblacion,String)
            End If
            If (Original_Emisor_Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Provincia")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Emisor_Provincia,String)
            End If
            If (Original_Emisor_CP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_CP")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Emisor_CP,String)
            End If
            If (Original_Emisor_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Pais")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Emisor_Pais,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Tipo_Servicio,Decimal)
            If (Original_Comentario1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario1")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Comentario1,String)
            End If
            If (Original_Comentario2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario2")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Comentario2,String)
            End If
            If (Original_Comentario3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario3")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Comentario3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Tipo_Envio,Decimal)
            If (Original_Login_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Login_Usuario")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Login_Usuario,String)
            End If
            If (Original_Login_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Login_Password")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Login_Password,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Directorio_Destino As String, ByVal Emisor_ID As String, ByVal Emisor_Nombre_Comercial As String, ByVal Emisor_Nombre_Fiscal As String, ByVal Emisor_CIF As String, ByVal Emisor_Direccion As String, ByVal Emisor_Poblacion As String, ByVal Emisor_Provincia As String, ByVal Emisor_CP As String, ByVal Emisor_Pais As String, ByVal Tipo_Servicio As Decimal, ByVal Comentario1 As String, ByVal Comentario2 As String, ByVal Comentario3 As String, ByVal Tipo_Envio As Decimal, ByVal Login_Usuario As String, ByVal Login_Password As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Directorio_Destino Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Directorio_Destino")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Directorio_Destino,String)
            End If
            If (Emisor_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_ID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Emisor_ID,String)
            End If
            If (Emisor_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Nombre_Comercial")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Emisor_Nombre_Comercial,String)
            End If
            If (Emisor_Nombre_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Nombre_Fiscal")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Emisor_Nombre_Fiscal,String)
            End If
            If (Emisor_CIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_CIF")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Emisor_CIF,String)
            End If
            If (Emisor_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Direccion")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Emisor_Direccion,String)
            End If
            If (Emisor_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Poblacion")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Emisor_Poblacion,String)
            End If
            If (Emisor_Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Provincia")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Emisor_Provincia,String)
            End If
            If (Emisor_CP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_CP")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Emisor_CP,String)
            End If
            If (Emisor_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Pais")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Emisor_Pais,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Tipo_Servicio,Decimal)
            If (Comentario1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario1")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Comentario1,String)
            End If
            If (Comentario2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario2")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Comentario2,String)
            End If
            If (Comentario3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario3")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Comentario3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Tipo_Envio,Decimal)
            If (Login_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Login_Usuario")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Login_Usuario,String)
            End If
            If (Login_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Login_Password")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Login_Password,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Directorio_Destino As String, ByVal Emisor_ID As String, ByVal Emisor_Nombre_Comercial As String, ByVal Emisor_Nombre_Fiscal As String, ByVal Emisor_CIF As String, ByVal Emisor_Direccion As String, ByVal Emisor_Poblacion As String, ByVal Emisor_Provincia As String, ByVal Emisor_CP As String, ByVal Emisor_Pais As String, ByVal Tipo_Servicio As Decimal, ByVal Comentario1 As String, ByVal Comentario2 As String, ByVal Comentario3 As String, ByVal Tipo_Envio As Decimal, ByVal Login_Usuario As String, ByVal Login_Password As String, ByVal Original_Codigo As Decimal, ByVal Original_Directorio_Destino As String, ByVal Original_Emisor_ID As String, ByVal Original_Emisor_Nombre_Comercial As String, ByVal Original_Emisor_Nombre_Fiscal As String, ByVal Original_Emisor_CIF As String, ByVal Original_Emisor_Direccion As String, ByVal Original_Emisor_Poblacion As String, ByVal Original_Emisor_Provincia As String, ByVal Original_Emisor_CP As String, ByVal Original_Emisor_Pais As String, ByVal Original_Tipo_Servicio As Decimal, ByVal Original_Comentario1 As String, ByVal Original_Comentario2 As String, ByVal Original_Comentario3 As String, ByVal Original_Tipo_Envio As Decimal, ByVal Original_Login_Usuario As String, ByVal Original_Login_Password As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Directorio_Destino Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Directorio_Destino")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Directorio_Destino,String)
            End If
            If (Emisor_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_ID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Emisor_ID,String)
            End If
            If (Emisor_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Nombre_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Emisor_Nombre_Comercial,String)
            End If
            If (Emisor_Nombre_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Nombre_Fiscal")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Emisor_Nombre_Fiscal,String)
            End If
            If (Emisor_CIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_CIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Emisor_CIF,String)
            End If
            If (Emisor_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Emisor_Direccion,String)
            End If
            If (Emisor_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Emisor_Poblacion,String)
            End If
            If (Emisor_Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Provincia")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Emisor_Provincia,String)
            End If
            If (Emisor_CP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_CP")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Emisor_CP,String)
            End If
            If (Emisor_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Emisor_Pais")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Emisor_Pais,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Tipo_Servicio,Decimal)
            If (Comentario1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario1")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Comentario1,String)
            End If
            If (Comentario2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario2")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Comentario2,String)
            End If
            If (Comentario3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario3")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Comentario3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Tipo_Envio,Decimal)
            If (Login_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Login_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Login_Usuario,String)
            End If
            If (Login_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Login_Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Login_Password,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Codigo,Decimal)
            If (Original_Directorio_Destino Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Directorio_Destino")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Directorio_Destino,String)
            End If
            If (Original_Emisor_ID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_ID")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Emisor_ID,String)
            End If
            If (Original_Emisor_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Nombre_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Emisor_Nombre_Comercial,String)
            End If
            If (Original_Emisor_Nombre_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Nombre_Fiscal")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Emisor_Nombre_Fiscal,String)
            End If
            If (Original_Emisor_CIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_CIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Emisor_CIF,String)
            End If
            If (Original_Emisor_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Emisor_Direccion,String)
            End If
            If (Original_Emisor_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Emisor_Poblacion,String)
            End If
            If (Original_Emisor_Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Provincia")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Emisor_Provincia,String)
            End If
            If (Original_Emisor_CP Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_CP")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Emisor_CP,String)
            End If
            If (Original_Emisor_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Emisor_Pais")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Emisor_Pais,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Tipo_Servicio,Decimal)
            If (Original_Comentario1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario1")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Comentario1,String)
            End If
            If (Original_Comentario2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario2")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Comentario2,String)
            End If
            If (Original_Comentario3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario3")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Comentario3,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Tipo_Envio,Decimal)
            If (Original_Login_Usuario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Login_Usuario")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Login_Usuario,String)
            End If
            If (Original_Login_Password Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Login_Password")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Login_Password,String)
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
        Public Overloads Overridable Function Update(ByVal Directorio_Destino As String, ByVal Emisor_ID As String, ByVal Emisor_Nombre_Comercial As String, ByVal Emisor_Nombre_Fiscal As String, ByVal Emisor_CIF As String, ByVal Emisor_Direccion As String, ByVal Emisor_Poblacion As String, ByVal Emisor_Provincia As String, ByVal Emisor_CP As String, ByVal Emisor_Pais As String, ByVal Tipo_Servicio As Decimal, ByVal Comentario1 As String, ByVal Comentario2 As String, ByVal Comentario3 As String, ByVal Tipo_Envio As Decimal, ByVal Login_Usuario As String, ByVal Login_Password As String, ByVal Original_Codigo As Decimal, ByVal Original_Directorio_Destino As String, ByVal Original_Emisor_ID As String, ByVal Original_Emisor_Nombre_Comercial As String, ByVal Original_Emisor_Nombre_Fiscal As String, ByVal Original_Emisor_CIF As String, ByVal Original_Emisor_Direccion As String, ByVal Original_Emisor_Poblacion As String, ByVal Original_Emisor_Provincia As String, ByVal Original_Emisor_CP As String, ByVal Original_Emisor_Pais As String, ByVal Original_Tipo_Servicio As Decimal, ByVal Original_Comentario1 As String, ByVal Original_Comentario2 As String, ByVal Original_Comentario3 As String, ByVal Original_Tipo_Envio As Decimal, ByVal Original_Login_Usuario As String, ByVal Original_Login_Password As String) As Integer
            Return Me.Update(Original_Codigo, Directorio_Destino, Emisor_ID, Emisor_Nombre_Comercial, Emisor_Nombre_Fiscal, Emisor_CIF, Emisor_Direccion, Emisor_Poblacion, Emisor_Provincia, Emisor_CP, Emisor_Pais, Tipo_Servicio, Comentario1, Comentario2, Comentario3, Tipo_Envio, Login_Usuario, Login_Password, Original_Codigo, Original_Directorio_Destino, Original_Emisor_ID, Original_Emisor_Nombre_Comercial, Original_Emisor_Nombre_Fiscal, Original_Emisor_CIF, Original_Emisor_Direccion, Original_Emisor_Poblacion, Original_Emisor_Provincia, Original_Emisor_CP, Original_Emisor_Pais, Original_Tipo_Servicio, Original_Comentario1, Original_Comentario2, Original_Comentario3, Original_Tipo_Envio, Original_Login_Usuario, Original_Login_Password)
        End Function
    End Class
    
End Namespace
