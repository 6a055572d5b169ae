Namespace DsDatosEmpresa_ControlPresenciaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DatosEmpresa_ControlPresenciaTableAdapter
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
            tableMapping.DataSetTable = "DatosEmpresa_ControlPresencia"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("NombreEmpresa", "NombreEmpresa")
            tableMapping.ColumnMappings.Add("Nif", "Nif")
            tableMapping.ColumnMappings.Add("MostrarEmpleadosPresentes", "MostrarEmpleadosPresentes")
            tableMapping.ColumnMappings.Add("HoraInicial_HorarioNocturno", "HoraInicial_HorarioNocturno")
            tableMapping.ColumnMappings.Add("HoraFinal_HorarioNocturno", "HoraFinal_HorarioNocturno")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Token", "Token")
            tableMapping.ColumnMappings.Add("CodigoCheckPoint", "CodigoCheckPoint")
            tableMapping.ColumnMappings.Add("ActivarLog", "ActivarLog")
            tableMapping.ColumnMappings.Add("UrlApi", "UrlApi")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [DatosEmpresa_ControlPresencia] WHERE (([Codigo] = @Original_Codigo)"& _ 
                " AND ([NombreEmpresa] = @Original_NombreEmpresa) AND ([Nif] = @Original_Nif) AN"& _ 
                "D ([MostrarEmpleadosPresentes] = @Original_MostrarEmpleadosPresentes) AND ([Hora"& _ 
                "Inicial_HorarioNocturno] = @Original_HoraInicial_HorarioNocturno) AND ([HoraFin"& _ 
                "al_HorarioNocturno] = @Original_HoraFinal_HorarioNocturno) AND ([Tipo] = @Origin"& _ 
                "al_Tipo) AND ([Token] = @Original_Token) AND ([CodigoCheckPoint] = @Original_Cod"& _ 
                "igoCheckPoint) AND ([ActivarLog] = @Original_ActivarLog) AND ([UrlApi] = @Origin"& _ 
                "al_UrlApi))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreEmpresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEmpleadosPresentes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEmpleadosPresentes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraInicial_HorarioNocturno", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_HorarioNocturno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraFinal_HorarioNocturno", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_HorarioNocturno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Token", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Token", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoCheckPoint", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCheckPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UrlApi", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UrlApi", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [DatosEmpresa_ControlPresencia] ([Codigo], [NombreEmpresa], [Nif], [M"& _ 
                "ostrarEmpleadosPresentes], [HoraInicial_HorarioNocturno], [HoraFinal_HorarioNoct"& _ 
                "urno], [Tipo], [Token], [CodigoCheckPoint], [ActivarLog], [UrlApi]) VALUES (@Cod"& _ 
                "igo, @NombreEmpresa, @Nif, @MostrarEmpleadosPresentes, @HoraInicial_HorarioNoctu"& _ 
                "rno, @HoraFinal_HorarioNocturno, @Tipo, @Token, @CodigoCheckPoint, @ActivarLog,"& _ 
                " @UrlApi);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, NombreE"& _ 
                "mpresa, Nif, MostrarEmpleadosPresentes, HoraInicial_HorarioNocturno, HoraFinal_H"& _ 
                "orarioNocturno, Tipo, Token, CodigoCheckPoint, ActivarLog, UrlApi FROM DatosEmpr"& _ 
                "esa_ControlPresencia WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreEmpresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEmpleadosPresentes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEmpleadosPresentes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraInicial_HorarioNocturno", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_HorarioNocturno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraFinal_HorarioNocturno", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_HorarioNocturno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Token", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Token", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCheckPoint", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCheckPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UrlApi", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UrlApi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [DatosEmpresa_ControlPresencia] SET [Codigo] = @Codigo, [NombreEmpresa] = "& _ 
                "@NombreEmpresa, [Nif] = @Nif, [MostrarEmpleadosPresentes] = @MostrarEmpleadosPre"& _ 
                "sentes, [HoraInicial_HorarioNocturno] = @HoraInicial_HorarioNocturno, [HoraFinal"& _ 
                "_HorarioNocturno] = @HoraFinal_HorarioNocturno, [Tipo] = @Tipo, [Token] = @Token"& _ 
                ", [CodigoCheckPoint] = @CodigoCheckPoint, [ActivarLog] = @ActivarLog, [UrlApi] = "& _ 
                "@UrlApi WHERE (([Codigo] = @Original_Codigo) AND ([NombreEmpresa] = @Original_No"& _ 
                "mbreEmpresa) AND ([Nif] = @Original_Nif) AND ([MostrarEmpleadosPresentes] = @Ori"& _ 
                "ginal_MostrarEmpleadosPresentes) AND ([HoraInicial_HorarioNocturno] = @Original_"& _ 
                "HoraInicial_HorarioNocturno) AND ([HoraFinal_HorarioNocturno] = @Original_HoraFi"& _ 
                "nal_HorarioNocturno) AND ([Tipo] = @Original_Tipo) AND ([Token] = @Original_Toke"& _ 
                "n) AND ([CodigoCheckPoint] = @Original_CodigoCheckPoint) AND ([ActivarLog] = @Or"& _ 
                "iginal_ActivarLog) AND ([UrlApi] = @Original_UrlApi));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, "& _ 
                "NombreEmpresa, Nif, MostrarEmpleadosPresentes, HoraInicial_HorarioNocturno, Hora"& _ 
                "Final_HorarioNocturno, Tipo, Token, CodigoCheckPoint, ActivarLog, UrlApi FROM Da"& _ 
                "tosEmpresa_ControlPresencia WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreEmpresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MostrarEmpleadosPresentes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEmpleadosPresentes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraInicial_HorarioNocturno", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_HorarioNocturno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@HoraFinal_HorarioNocturno", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_HorarioNocturno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Token", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Token", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCheckPoint", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCheckPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UrlApi", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UrlApi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreEmpresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MostrarEmpleadosPresentes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MostrarEmpleadosPresentes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraInicial_HorarioNocturno", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraInicial_HorarioNocturno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_HoraFinal_HorarioNocturno", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "HoraFinal_HorarioNocturno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Token", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Token", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoCheckPoint", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCheckPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UrlApi", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UrlApi", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, NombreEmpresa, Nif, MostrarEmpleadosPresentes, HoraInicial"& _ 
                "_HorarioNocturno, HoraFinal_HorarioNocturno, Tipo, Token, CodigoCheckPoint, Acti"& _ 
                "varLog, UrlApi"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            DatosEmpresa_ControlPresencia"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDatosEmpresa_ControlPresencia.DatosEmpresa_ControlPresenciaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsDatosEmpresa_ControlPresencia.DatosEmpresa_ControlPresenciaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDatosEmpresa_ControlPresencia.DatosEmpresa_ControlPresenciaDataTable = New DsDatosEmpresa_ControlPresencia.DatosEmpresa_ControlPresenciaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsDatosEmpresa_ControlPresencia.DatosEmpresa_ControlPresenciaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsDatosEmpresa_ControlPresencia) As Integer
            Return Me.Adapter.Update(dataSet, "DatosEmpresa_ControlPresencia")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_NombreEmpresa As String, ByVal Original_Nif As String, ByVal Original_MostrarEmpleadosPresentes As Boolean, ByVal Original_HoraInicial_HorarioNocturno As Date, ByVal Original_HoraFinal_HorarioNocturno As Date, ByVal Original_Tipo As Decimal, ByVal Original_Token As String, ByVal Original_CodigoCheckPoint As Integer, ByVal Original_ActivarLog As Boolean, ByVal Original_UrlApi As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_NombreEmpresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreEmpresa")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_NombreEmpresa,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Nif,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_MostrarEmpleadosPresentes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_HoraInicial_HorarioNocturno,Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_HoraFinal_HorarioNocturno,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Tipo,Decimal)
            If (Original_Token Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Token")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Token,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CodigoCheckPoint,Integer)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ActivarLog,Boolean)
            If (Original_UrlApi Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UrlApi")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_UrlApi,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal NombreEmpresa As String, ByVal Nif As String, ByVal MostrarEmpleadosPresentes As Boolean, ByVal HoraInicial_HorarioNocturno As Date, ByVal HoraFinal_HorarioNocturno As Date, ByVal Tipo As Decimal, ByVal Token As String, ByVal CodigoCheckPoint As Integer, ByVal ActivarLog As Boolean, ByVal UrlApi As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (NombreEmpresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreEmpresa")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(NombreEmpresa,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Nif,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(MostrarEmpleadosPresentes,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(HoraInicial_HorarioNocturno,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(HoraFinal_HorarioNocturno,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Tipo,Decimal)
            If (Token Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Token")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Token,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(CodigoCheckPoint,Integer)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(ActivarLog,Boolean)
            If (UrlApi Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UrlApi")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(UrlApi,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal NombreEmpresa As String, ByVal Nif As String, ByVal MostrarEmpleadosPresentes As Boolean, ByVal HoraInicial_HorarioNocturno As Date, ByVal HoraFinal_HorarioNocturno As Date, ByVal Tipo As Decimal, ByVal Token As String, ByVal CodigoCheckPoint As Integer, ByVal ActivarLog As Boolean, ByVal UrlApi As String, ByVal Original_Codigo As Decimal, ByVal Original_NombreEmpresa As String, ByVal Original_Nif As String, ByVal Original_MostrarEmpleadosPresentes As Boolean, ByVal Original_HoraInicial_HorarioNocturno As Date, ByVal Original_HoraFinal_HorarioNocturno As Date, ByVal Original_Tipo As Decimal, ByVal Original_Token As String, ByVal Original_CodigoCheckPoint As Integer, ByVal Original_ActivarLog As Boolean, ByVal Original_UrlApi As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (NombreEmpresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreEmpresa")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(NombreEmpresa,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Nif,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MostrarEmpleadosPresentes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(HoraInicial_HorarioNocturno,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(HoraFinal_HorarioNocturno,Date)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Tipo,Decimal)
            If (Token Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Token")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Token,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CodigoCheckPoint,Integer)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ActivarLog,Boolean)
            If (UrlApi Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UrlApi")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(UrlApi,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Codigo,Decimal)
            If (Original_NombreEmpresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreEmpresa")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_NombreEmpresa,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Nif,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_MostrarEmpleadosPresentes,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_HoraInicial_HorarioNocturno,Date)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_HoraFinal_HorarioNocturno,Date)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Tipo,Decimal)
            If (Original_Token Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Token")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Token,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_CodigoCheckPoint,Integer)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_ActivarLog,Boolean)
            If (Original_UrlApi Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UrlApi")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_UrlApi,String)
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
        Public Overloads Overridable Function Update(ByVal NombreEmpresa As String, ByVal Nif As String, ByVal MostrarEmpleadosPresentes As Boolean, ByVal HoraInicial_HorarioNocturno As Date, ByVal HoraFinal_HorarioNocturno As Date, ByVal Tipo As Decimal, ByVal Token As String, ByVal CodigoCheckPoint As Integer, ByVal ActivarLog As Boolean, ByVal UrlApi As String, ByVal Original_Codigo As Decimal, ByVal Original_NombreEmpresa As String, ByVal Original_Nif As String, ByVal Original_MostrarEmpleadosPresentes As Boolean, ByVal Original_HoraInicial_HorarioNocturno As Date, ByVal Original_HoraFinal_HorarioNocturno As Date, ByVal Original_Tipo As Decimal, ByVal Original_Token As String, ByVal Original_CodigoCheckPoint As Integer, ByVal Original_ActivarLog As Boolean, ByVal Original_UrlApi As String) As Integer
            Return Me.Update(Original_Codigo, NombreEmpresa, Nif, MostrarEmpleadosPresentes, HoraInicial_HorarioNocturno, HoraFinal_HorarioNocturno, Tipo, Token, CodigoCheckPoint, ActivarLog, UrlApi, Original_Codigo, Original_NombreEmpresa, Original_Nif, Original_MostrarEmpleadosPresentes, Original_HoraInicial_HorarioNocturno, Original_HoraFinal_HorarioNocturno, Original_Tipo, Original_Token, Original_CodigoCheckPoint, Original_ActivarLog, Original_UrlApi)
        End Function
    End Class
    
End Namespace
