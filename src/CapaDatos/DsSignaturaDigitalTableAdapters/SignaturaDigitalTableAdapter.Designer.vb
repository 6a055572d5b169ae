Option Strict Off
Option Explicit On

Namespace DsSignaturaDigitalTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SignaturaDigitalTableAdapter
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
            tableMapping.DataSetTable = "SignaturaDigital"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("IdCertificado", "IdCertificado")
            tableMapping.ColumnMappings.Add("RutaImagen", "RutaImagen")
            tableMapping.ColumnMappings.Add("NombreSignatura", "NombreSignatura")
            tableMapping.ColumnMappings.Add("Ubicación", "Ubicación")
            tableMapping.ColumnMappings.Add("Contacto", "Contacto")
            tableMapping.ColumnMappings.Add("RazonSignatura", "RazonSignatura")
            tableMapping.ColumnMappings.Add("LTV", "LTV")
            tableMapping.ColumnMappings.Add("TimeStamp", "TimeStamp")
            tableMapping.ColumnMappings.Add("TimeStampServerURL", "TimeStampServerURL")
            tableMapping.ColumnMappings.Add("TimeStampServerUser", "TimeStampServerUser")
            tableMapping.ColumnMappings.Add("TimeStampServerPassword", "TimeStampServerPassword")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[SignaturaDigital] WHERE (([Codigo] = @Original_Codigo) AND (["& _ 
                "Descripcion] = @Original_Descripcion) AND ([IdCertificado] = @Original_IdCertifi"& _ 
                "cado) AND ([RutaImagen] = @Original_RutaImagen) AND ([NombreSignatura] = @Origin"& _ 
                "al_NombreSignatura) AND ([Ubicación] = @Original_Ubicación) AND ([Contacto] = @O"& _ 
                "riginal_Contacto) AND ([RazonSignatura] = @Original_RazonSignatura) AND ([LTV] ="& _ 
                " @Original_LTV) AND ([TimeStamp] = @Original_TimeStamp) AND ([TimeStampServerURL"& _ 
                "] = @Original_TimeStampServerURL) AND ([TimeStampServerUser] = @Original_TimeSta"& _ 
                "mpServerUser) AND ([TimeStampServerPassword] = @Original_TimeStampServerPassword"& _ 
                "))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdCertificado", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdCertificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaImagen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaImagen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreSignatura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreSignatura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ubicación", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ubicación", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contacto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contacto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RazonSignatura", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RazonSignatura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LTV", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LTV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStamp", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStampServerURL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStampServerUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStampServerPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[SignaturaDigital] ([Codigo], [Descripcion], [IdCertificado], "& _ 
                "[RutaImagen], [NombreSignatura], [Ubicación], [Contacto], [RazonSignatura], [LTV"& _ 
                "], [TimeStamp], [TimeStampServerURL], [TimeStampServerUser], [TimeStampServerPas"& _ 
                "sword]) VALUES (@Codigo, @Descripcion, @IdCertificado, @RutaImagen, @NombreSigna"& _ 
                "tura, @Ubicación, @Contacto, @RazonSignatura, @LTV, @TimeStamp, @TimeStampServer"& _ 
                "URL, @TimeStampServerUser, @TimeStampServerPassword);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codig"& _ 
                "o, Descripcion, IdCertificado, RutaImagen, NombreSignatura, Ubicación, Contacto,"& _ 
                " RazonSignatura, LTV, TimeStamp, TimeStampServerURL, TimeStampServerUser, TimeSt"& _ 
                "ampServerPassword FROM SignaturaDigital WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdCertificado", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdCertificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaImagen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaImagen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreSignatura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreSignatura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ubicación", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ubicación", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contacto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contacto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RazonSignatura", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RazonSignatura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LTV", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LTV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStamp", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStampServerURL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStampServerUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStampServerPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[SignaturaDigital] SET [Codigo] = @Codigo, [Descripcion] = @Descripc"& _ 
                "ion, [IdCertificado] = @IdCertificado, [RutaImagen] = @RutaImagen, [NombreSignat"& _ 
                "ura] = @NombreSignatura, [Ubicación] = @Ubicación, [Contacto] = @Contacto, [Razo"& _ 
                "nSignatura] = @RazonSignatura, [LTV] = @LTV, [TimeStamp] = @TimeStamp, [TimeStam"& _ 
                "pServerURL] = @TimeStampServerURL, [TimeStampServerUser] = @TimeStampServerUser,"& _ 
                " [TimeStampServerPassword] = @TimeStampServerPassword WHERE (([Codigo] = @Origina"& _ 
                "l_Codigo) AND ([Descripcion] = @Original_Descripcion) AND ([IdCertificado] = @Or"& _ 
                "iginal_IdCertificado) AND ([RutaImagen] = @Original_RutaImagen) AND ([NombreSigna"& _ 
                "tura] = @Original_NombreSignatura) AND ([Ubicación] = @Original_Ubicación) AND (["& _ 
                "Contacto] = @Original_Contacto) AND ([RazonSignatura] = @Original_RazonSignatura"& _ 
                ") AND ([LTV] = @Original_LTV) AND ([TimeStamp] = @Original_TimeStamp) AND ([TimeS"& _ 
                "tampServerURL] = @Original_TimeStampServerURL) AND ([TimeStampServerUser] = @Orig"& _ 
                "inal_TimeStampServerUser) AND ([TimeStampServerPassword] = @Original_TimeStampSe"& _ 
                "rverPassword));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Descripcion, IdCertificado, Ruta"& _ 
                "Imagen, NombreSignatura, Ubicación, Contacto, RazonSignatura, LTV, TimeStamp, Ti"& _ 
                "meStampServerURL, TimeStampServerUser, TimeStampServerPassword FROM SignaturaDig"& _ 
                "ital WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdCertificado", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdCertificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RutaImagen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaImagen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreSignatura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreSignatura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ubicación", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ubicación", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contacto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contacto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RazonSignatura", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RazonSignatura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LTV", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LTV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStamp", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStampServerURL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerURL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStampServerUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TimeStampServerPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerPassword", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdCertificado", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdCertificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RutaImagen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RutaImagen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreSignatura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreSignatura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ubicación", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ubicación", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contacto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contacto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RazonSignatura", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RazonSignatura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LTV", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LTV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStamp", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStampServerURL", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerURL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStampServerUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TimeStampServerPassword", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TimeStampServerPassword", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Descripcion, IdCertificado, RutaImagen, NombreSignatura, Ubicación"& _ 
                ", Contacto, RazonSignatura, LTV, TimeStamp, TimeStampServerURL, TimeStampServerU"& _ 
                "ser, TimeStampServerPassword FROM dbo.SignaturaDigital"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As DsSignaturaDigital.SignaturaDigitalDataTable) As Integer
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
        Public Overridable Overloads Function GetData() As DsSignaturaDigital.SignaturaDigitalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsSignaturaDigital.SignaturaDigitalDataTable = New DsSignaturaDigital.SignaturaDigitalDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As DsSignaturaDigital.SignaturaDigitalDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As DsSignaturaDigital) As Integer
            Return Me.Adapter.Update(dataSet, "SignaturaDigital")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_IdCertificado As String, ByVal Original_RutaImagen As String, ByVal Original_NombreSignatura As String, ByVal Original_Ubicación As String, ByVal Original_Contacto As String, ByVal Original_RazonSignatura As String, ByVal Original_LTV As Boolean, ByVal Original_TimeStamp As Boolean, ByVal Original_TimeStampServerURL As String, ByVal Original_TimeStampServerUser As String, ByVal Original_TimeStampServerPassword As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            If (Original_IdCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdCertificado")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IdCertificado,String)
            End If
            If (Original_RutaImagen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaImagen")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_RutaImagen,String)
            End If
            If (Original_NombreSignatura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreSignatura")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_NombreSignatura,String)
            End If
            If (Original_Ubicación Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ubicación")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Ubicación,String)
            End If
            If (Original_Contacto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Contacto")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Contacto,String)
            End If
            If (Original_RazonSignatura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RazonSignatura")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_RazonSignatura,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_LTV,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_TimeStamp,Boolean)
            If (Original_TimeStampServerURL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TimeStampServerURL")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_TimeStampServerURL,String)
            End If
            If (Original_TimeStampServerUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TimeStampServerUser")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_TimeStampServerUser,String)
            End If
            If (Original_TimeStampServerPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TimeStampServerPassword")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_TimeStampServerPassword,String)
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
        Public Overridable Overloads Function Insert(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal IdCertificado As String, ByVal RutaImagen As String, ByVal NombreSignatura As String, ByVal Ubicación As String, ByVal Contacto As String, ByVal RazonSignatura As String, ByVal LTV As Boolean, ByVal TimeStamp As Boolean, ByVal TimeStampServerURL As String, ByVal TimeStampServerUser As String, ByVal TimeStampServerPassword As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (IdCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdCertificado")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(IdCertificado,String)
            End If
            If (RutaImagen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaImagen")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(RutaImagen,String)
            End If
            If (NombreSignatura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreSignatura")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(NombreSignatura,String)
            End If
            If (Ubicación Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ubicación")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Ubicación,String)
            End If
            If (Contacto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Contacto")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Contacto,String)
            End If
            If (RazonSignatura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RazonSignatura")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(RazonSignatura,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(LTV,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(TimeStamp,Boolean)
            If (TimeStampServerURL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TimeStampServerURL")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(TimeStampServerURL,String)
            End If
            If (TimeStampServerUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TimeStampServerUser")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(TimeStampServerUser,String)
            End If
            If (TimeStampServerPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TimeStampServerPassword")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(TimeStampServerPassword,String)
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
        Public Overridable Overloads Function Update(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal IdCertificado As String, ByVal RutaImagen As String, ByVal NombreSignatura As String, ByVal Ubicación As String, ByVal Contacto As String, ByVal RazonSignatura As String, ByVal LTV As Boolean, ByVal TimeStamp As Boolean, ByVal TimeStampServerURL As String, ByVal TimeStampServerUser As String, ByVal TimeStampServerPassword As String, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_IdCertificado As String, ByVal Original_RutaImagen As String, ByVal Original_NombreSignatura As String, ByVal Original_Ubicación As String, ByVal Original_Contacto As String, ByVal Original_RazonSignatura As String, ByVal Original_LTV As Boolean, ByVal Original_TimeStamp As Boolean, ByVal Original_TimeStampServerURL As String, ByVal Original_TimeStampServerUser As String, ByVal Original_TimeStampServerPassword As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            If (IdCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdCertificado")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(IdCertificado,String)
            End If
            If (RutaImagen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RutaImagen")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(RutaImagen,String)
            End If
            If (NombreSignatura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreSignatura")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(NombreSignatura,String)
            End If
            If (Ubicación Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ubicación")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Ubicación,String)
            End If
            If (Contacto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Contacto")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Contacto,String)
            End If
            If (RazonSignatura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RazonSignatura")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(RazonSignatura,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(LTV,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(TimeStamp,Boolean)
            If (TimeStampServerURL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TimeStampServerURL")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(TimeStampServerURL,String)
            End If
            If (TimeStampServerUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TimeStampServerUser")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TimeStampServerUser,String)
            End If
            If (TimeStampServerPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TimeStampServerPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(TimeStampServerPassword,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Codigo,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Descripcion,String)
            End If
            If (Original_IdCertificado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdCertificado")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_IdCertificado,String)
            End If
            If (Original_RutaImagen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RutaImagen")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_RutaImagen,String)
            End If
            If (Original_NombreSignatura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreSignatura")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_NombreSignatura,String)
            End If
            If (Original_Ubicación Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ubicación")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Ubicación,String)
            End If
            If (Original_Contacto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Contacto")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Contacto,String)
            End If
            If (Original_RazonSignatura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RazonSignatura")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_RazonSignatura,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_LTV,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_TimeStamp,Boolean)
            If (Original_TimeStampServerURL Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TimeStampServerURL")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_TimeStampServerURL,String)
            End If
            If (Original_TimeStampServerUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TimeStampServerUser")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_TimeStampServerUser,String)
            End If
            If (Original_TimeStampServerPassword Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TimeStampServerPassword")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_TimeStampServerPassword,String)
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
        Public Overridable Overloads Function Update(ByVal Descripcion As String, ByVal IdCertificado As String, ByVal RutaImagen As String, ByVal NombreSignatura As String, ByVal Ubicación As String, ByVal Contacto As String, ByVal RazonSignatura As String, ByVal LTV As Boolean, ByVal TimeStamp As Boolean, ByVal TimeStampServerURL As String, ByVal TimeStampServerUser As String, ByVal TimeStampServerPassword As String, ByVal Original_Codigo As Decimal, ByVal Original_Descripcion As String, ByVal Original_IdCertificado As String, ByVal Original_RutaImagen As String, ByVal Original_NombreSignatura As String, ByVal Original_Ubicación As String, ByVal Original_Contacto As String, ByVal Original_RazonSignatura As String, ByVal Original_LTV As Boolean, ByVal Original_TimeStamp As Boolean, ByVal Original_TimeStampServerURL As String, ByVal Original_TimeStampServerUser As String, ByVal Original_TimeStampServerPassword As String) As Integer
            Return Me.Update(Original_Codigo, Descripcion, IdCertificado, RutaImagen, NombreSignatura, Ubicación, Contacto, RazonSignatura, LTV, TimeStamp, TimeStampServerURL, TimeStampServerUser, TimeStampServerPassword, Original_Codigo, Original_Descripcion, Original_IdCertificado, Original_RutaImagen, Original_NombreSignatura, Original_Ubicación, Original_Contacto, Original_RazonSignatura, Original_LTV, Original_TimeStamp, Original_TimeStampServerURL, Original_TimeStampServerUser, Original_TimeStampServerPassword)
        End Function
    End Class
    
End Namespace
