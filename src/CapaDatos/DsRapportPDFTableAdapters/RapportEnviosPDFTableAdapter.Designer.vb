Option Strict Off
Option Explicit On

Namespace DsRapportPDFTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class RapportEnviosPDFTableAdapter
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
            tableMapping.DataSetTable = "RapportEnviosPDF"
            tableMapping.ColumnMappings.Add("FechaSistema", "FechaSistema")
            tableMapping.ColumnMappings.Add("Cod_Terminal", "Cod_Terminal")
            tableMapping.ColumnMappings.Add("Cliente", "Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Comercial", "Nombre_Comercial")
            tableMapping.ColumnMappings.Add("Email_Origen", "Email_Origen")
            tableMapping.ColumnMappings.Add("Email_Destino", "Email_Destino")
            tableMapping.ColumnMappings.Add("Asunto", "Asunto")
            tableMapping.ColumnMappings.Add("Fichero_Adjunto", "Fichero_Adjunto")
            tableMapping.ColumnMappings.Add("Enviado", "Enviado")
            tableMapping.ColumnMappings.Add("MsgErrorEnEnvio", "MsgErrorEnEnvio")
            tableMapping.ColumnMappings.Add("idDocumento", "idDocumento")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[RapportEnviosPDF] WHERE (([FechaSistema] = @Original_FechaSist"& _ 
                "ema) AND ([Cod_Terminal] = @Original_Cod_Terminal) AND ([Cliente] = @Original_Cl"& _ 
                "iente) AND ([Nombre_Comercial] = @Original_Nombre_Comercial) AND ([Email_Origen]"& _ 
                " = @Original_Email_Origen) AND ([Email_Destino] = @Original_Email_Destino) AND ("& _ 
                "[Asunto] = @Original_Asunto) AND ([Fichero_Adjunto] = @Original_Fichero_Adjunto)"& _ 
                " AND ([Enviado] = @Original_Enviado) AND ([MsgErrorEnEnvio] = @Original_MsgError"& _ 
                "EnEnvio) AND ([idDocumento] = @Original_idDocumento))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaSistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSistema", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Cod_Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Comercial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email_Origen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Origen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email_Destino", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destino", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Asunto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asunto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_Adjunto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Adjunto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MsgErrorEnEnvio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MsgErrorEnEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idDocumento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idDocumento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[RapportEnviosPDF] ([FechaSistema], [Cod_Terminal], [Cliente], "& _ 
                "[Nombre_Comercial], [Email_Origen], [Email_Destino], [Asunto], [Fichero_Adjunto]"& _ 
                ", [Enviado], [MsgErrorEnEnvio], [idDocumento]) VALUES (@FechaSistema, @Cod_Termin"& _ 
                "al, @Cliente, @Nombre_Comercial, @Email_Origen, @Email_Destino, @Asunto, @Fichero"& _ 
                "_Adjunto, @Enviado, @MsgErrorEnEnvio, @idDocumento);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Fech"& _ 
                "aSistema, Cod_Terminal, Cliente, Nombre_Comercial, Email_Origen, Email_Destino, "& _ 
                "Asunto, Fichero_Adjunto, Enviado, MsgErrorEnEnvio, idDocumento FROM RapportEnviosP"& _ 
                "DF WHERE (Cod_Terminal = @Cod_Terminal) AND (FechaSistema = @FechaSistema)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaSistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSistema", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Cod_Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Comercial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email_Origen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Origen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email_Destino", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destino", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Asunto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asunto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_Adjunto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Adjunto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MsgErrorEnEnvio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MsgErrorEnEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idDocumento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idDocumento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[RapportEnviosPDF] SET [FechaSistema] = @FechaSistema, [Cod_Terminal"& _ 
                "] = @Cod_Terminal, [Cliente] = @Cliente, [Nombre_Comercial] = @Nombre_Comercial,"& _ 
                " [Email_Origen] = @Email_Origen, [Email_Destino] = @Email_Destino, [Asunto] = @As"& _ 
                "unto, [Fichero_Adjunto] = @Fichero_Adjunto, [Enviado] = @Enviado, [MsgErrorEnEnv"& _ 
                "io] = @MsgErrorEnEnvio, [idDocumento] = @idDocumento WHERE (([FechaSistema] = @Or"& _ 
                "iginal_FechaSistema) AND ([Cod_Terminal] = @Original_Cod_Terminal) AND ([Cliente]"& _ 
                " = @Original_Cliente) AND ([Nombre_Comercial] = @Original_Nombre_Comercial) AND ("& _ 
                "[Email_Origen] = @Original_Email_Origen) AND ([Email_Destino] = @Original_Email_"& _ 
                "Destino) AND ([Asunto] = @Original_Asunto) AND ([Fichero_Adjunto] = @Original_Fic"& _ 
                "hero_Adjunto) AND ([Enviado] = @Original_Enviado) AND ([MsgErrorEnEnvio] = @Origi"& _ 
                "nal_MsgErrorEnEnvio) AND ([idDocumento] = @Original_idDocumento));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT F"& _ 
                "echaSistema, Cod_Terminal, Cliente, Nombre_Comercial, Email_Origen, Email_Destin"& _ 
                "o, Asunto, Fichero_Adjunto, Enviado, MsgErrorEnEnvio, idDocumento FROM RapportEnv"& _ 
                "iosPDF WHERE (Cod_Terminal = @Cod_Terminal) AND (FechaSistema = @FechaSistema)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaSistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSistema", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Cod_Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Comercial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email_Origen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Origen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email_Destino", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destino", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Asunto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asunto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fichero_Adjunto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Adjunto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MsgErrorEnEnvio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MsgErrorEnEnvio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idDocumento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idDocumento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaSistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaSistema", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Cod_Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Comercial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email_Origen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Origen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email_Destino", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destino", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Asunto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asunto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fichero_Adjunto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fichero_Adjunto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MsgErrorEnEnvio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MsgErrorEnEnvio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_idDocumento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "idDocumento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT FechaSistema, Cod_Terminal, Cliente, Nombre_Comercial, Email_Origen, Email"& _ 
                "_Destino, Asunto, Fichero_Adjunto, Enviado, MsgErrorEnEnvio, idDocumento FROM dbo"& _ 
                ".RapportEnviosPDF"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsRapportPDF.RapportEnviosPDFDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsRapportPDF.RapportEnviosPDFDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsRapportPDF.RapportEnviosPDFDataTable = New DsRapportPDF.RapportEnviosPDFDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsRapportPDF.RapportEnviosPDFDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsRapportPDF) As Integer
            Return Me.Adapter.Update(dataSet, "RapportEnviosPDF")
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
        Public Overloads Overridable Function Delete(ByVal Original_FechaSistema As Date, ByVal Original_Cod_Terminal As Decimal, ByVal Original_Cliente As Decimal, ByVal Original_Nombre_Comercial As String, ByVal Original_Email_Origen As String, ByVal Original_Email_Destino As String, ByVal Original_Asunto As String, ByVal Original_Fichero_Adjunto As String, ByVal Original_Enviado As Boolean, ByVal Original_MsgErrorEnEnvio As String, ByVal Original_idDocumento As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_FechaSistema,Date)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Cod_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Cliente,Decimal)
            If (Original_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Comercial")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Nombre_Comercial,String)
            End If
            If (Original_Email_Origen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Origen")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Email_Origen,String)
            End If
            If (Original_Email_Destino Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Destino")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Email_Destino,String)
            End If
            If (Original_Asunto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Asunto")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Asunto,String)
            End If
            If (Original_Fichero_Adjunto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fichero_Adjunto")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Fichero_Adjunto,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Enviado,Boolean)
            If (Original_MsgErrorEnEnvio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MsgErrorEnEnvio")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_MsgErrorEnEnvio,String)
            End If
            If (Original_idDocumento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_idDocumento")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_idDocumento,String)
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
        Public Overloads Overridable Function Insert(ByVal FechaSistema As Date, ByVal Cod_Terminal As Decimal, ByVal Cliente As Decimal, ByVal Nombre_Comercial As String, ByVal Email_Origen As String, ByVal Email_Destino As String, ByVal Asunto As String, ByVal Fichero_Adjunto As String, ByVal Enviado As Boolean, ByVal MsgErrorEnEnvio As String, ByVal idDocumento As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(FechaSistema,Date)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Cod_Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Cliente,Decimal)
            If (Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Comercial")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Nombre_Comercial,String)
            End If
            If (Email_Origen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Origen")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Email_Origen,String)
            End If
            If (Email_Destino Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Destino")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Email_Destino,String)
            End If
            If (Asunto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Asunto")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Asunto,String)
            End If
            If (Fichero_Adjunto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fichero_Adjunto")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Fichero_Adjunto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Enviado,Boolean)
            If (MsgErrorEnEnvio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MsgErrorEnEnvio")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MsgErrorEnEnvio,String)
            End If
            If (idDocumento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("idDocumento")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(idDocumento,String)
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
        Public Overloads Overridable Function Update(ByVal FechaSistema As Date, ByVal Cod_Terminal As Decimal, ByVal Cliente As Decimal, ByVal Nombre_Comercial As String, ByVal Email_Origen As String, ByVal Email_Destino As String, ByVal Asunto As String, ByVal Fichero_Adjunto As String, ByVal Enviado As Boolean, ByVal MsgErrorEnEnvio As String, ByVal idDocumento As String, ByVal Original_FechaSistema As Date, ByVal Original_Cod_Terminal As Decimal, ByVal Original_Cliente As Decimal, ByVal Original_Nombre_Comercial As String, ByVal Original_Email_Origen As String, ByVal Original_Email_Destino As String, ByVal Original_Asunto As String, ByVal Original_Fichero_Adjunto As String, ByVal Original_Enviado As Boolean, ByVal Original_MsgErrorEnEnvio As String, ByVal Original_idDocumento As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FechaSistema,Date)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Cod_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cliente,Decimal)
            If (Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Nombre_Comercial,String)
            End If
            If (Email_Origen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Origen")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Email_Origen,String)
            End If
            If (Email_Destino Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Email_Destino")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Email_Destino,String)
            End If
            If (Asunto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Asunto")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Asunto,String)
            End If
            If (Fichero_Adjunto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fichero_Adjunto")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Fichero_Adjunto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Enviado,Boolean)
            If (MsgErrorEnEnvio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MsgErrorEnEnvio")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MsgErrorEnEnvio,String)
            End If
            If (idDocumento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("idDocumento")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(idDocumento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_FechaSistema,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Cod_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Cliente,Decimal)
            If (Original_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Nombre_Comercial,String)
            End If
            If (Original_Email_Origen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Origen")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Email_Origen,String)
            End If
            If (Original_Email_Destino Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Email_Destino")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Email_Destino,String)
            End If
            If (Original_Asunto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Asunto")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Asunto,String)
            End If
            If (Original_Fichero_Adjunto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fichero_Adjunto")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Fichero_Adjunto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Enviado,Boolean)
            If (Original_MsgErrorEnEnvio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MsgErrorEnEnvio")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_MsgErrorEnEnvio,String)
            End If
            If (Original_idDocumento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_idDocumento")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_idDocumento,String)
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
        Public Overloads Overridable Function Update(ByVal Cliente As Decimal, ByVal Nombre_Comercial As String, ByVal Email_Origen As String, ByVal Email_Destino As String, ByVal Asunto As String, ByVal Fichero_Adjunto As String, ByVal Enviado As Boolean, ByVal MsgErrorEnEnvio As String, ByVal idDocumento As String, ByVal Original_FechaSistema As Date, ByVal Original_Cod_Terminal As Decimal, ByVal Original_Cliente As Decimal, ByVal Original_Nombre_Comercial As String, ByVal Original_Email_Origen As String, ByVal Original_Email_Destino As String, ByVal Original_Asunto As String, ByVal Original_Fichero_Adjunto As String, ByVal Original_Enviado As Boolean, ByVal Original_MsgErrorEnEnvio As String, ByVal Original_idDocumento As String) As Integer
            Return Me.Update(Original_FechaSistema, Original_Cod_Terminal, Cliente, Nombre_Comercial, Email_Origen, Email_Destino, Asunto, Fichero_Adjunto, Enviado, MsgErrorEnEnvio, idDocumento, Original_FechaSistema, Original_Cod_Terminal, Original_Cliente, Original_Nombre_Comercial, Original_Email_Origen, Original_Email_Destino, Original_Asunto, Original_Fichero_Adjunto, Original_Enviado, Original_MsgErrorEnEnvio, Original_idDocumento)
        End Function
    End Class
    
End Namespace
