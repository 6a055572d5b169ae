Namespace DsHistoricoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class HistoricoComandasTableAdapter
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "HistoricoComandas"
            tableMapping.ColumnMappings.Add("NumComandaHistorico", "NumComandaHistorico")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Num_Comanda", "Num_Comanda")
            tableMapping.ColumnMappings.Add("Salon_Barra", "Salon_Barra")
            tableMapping.ColumnMappings.Add("NumeroReferencia", "NumeroReferencia")
            tableMapping.ColumnMappings.Add("NombreSalon", "NombreSalon")
            tableMapping.ColumnMappings.Add("NombreEmpleadoApertura", "NombreEmpleadoApertura")
            tableMapping.ColumnMappings.Add("Comensales", "Comensales")
            tableMapping.ColumnMappings.Add("FechaYHoraPrimeraLinea", "FechaYHoraPrimeraLinea")
            tableMapping.ColumnMappings.Add("FechaYHoraSalida", "FechaYHoraSalida")
            tableMapping.ColumnMappings.Add("Tipo_Comanda", "Tipo_Comanda")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [HistoricoComandas] WHERE (([NumComandaHistorico] = @Original_NumComa"& _ 
                "ndaHistorico) AND ([Terminal] = @Original_Terminal) AND ([Tipo_Comanda] = @Orig"& _ 
                "inal_Tipo_Comanda) AND ([Num_Comanda] = @Original_Num_Comanda) AND ([Salon_Barra"& _ 
                "] = @Original_Salon_Barra) AND ([NumeroReferencia] = @Original_NumeroReferencia)"& _ 
                " AND ([NombreSalon] = @Original_NombreSalon) AND ([NombreEmpleadoApertura] = @Or"& _ 
                "iginal_NombreEmpleadoApertura) AND ([Comensales] = @Original_Comensales) AND ([F"& _ 
                "echaYHoraPrimeraLinea] = @Original_FechaYHoraPrimeraLinea) AND ([FechaYHoraSalid"& _ 
                "a] = @Original_FechaYHoraSalida))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumComandaHistorico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumComandaHistorico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Comanda", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroReferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "NumeroReferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreSalon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreSalon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreEmpleadoApertura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpleadoApertura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comensales", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaYHoraPrimeraLinea", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHoraPrimeraLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaYHoraSalida", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHoraSalida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [HistoricoComandas] ([NumComandaHistorico], [Terminal], [Tipo_Comanda"& _ 
                "], [Num_Comanda], [Salon_Barra], [NumeroReferencia], [NombreSalon], [NombreEmple"& _ 
                "adoApertura], [Comensales], [FechaYHoraPrimeraLinea], [FechaYHoraSalida]) VALUES"& _ 
                " (@NumComandaHistorico, @Terminal, @Tipo_Comanda, @Num_Comanda, @Salon_Barra, @N"& _ 
                "umeroReferencia, @NombreSalon, @NombreEmpleadoApertura, @Comensales, @FechaYHora"& _ 
                "PrimeraLinea, @FechaYHoraSalida);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT NumComandaHistorico, Terminal, Tipo_Comanda, Num_Comanda, Salon_Barra,"& _ 
                " NumeroReferencia, NombreSalon, NombreEmpleadoApertura, Comensales, FechaYHoraPr"& _ 
                "imeraLinea, FechaYHoraSalida FROM HistoricoComandas WHERE (Num"& _ 
                "ComandaHistorico = @NumComandaHistorico)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumComandaHistorico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumComandaHistorico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Comanda", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroReferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "NumeroReferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreSalon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreSalon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreEmpleadoApertura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpleadoApertura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comensales", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaYHoraPrimeraLinea", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHoraPrimeraLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaYHoraSalida", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHoraSalida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [HistoricoComandas] SET [NumComandaHistorico] = @NumComandaHistorico, [Ter"& _ 
                "minal] = @Terminal, [Tipo_Comanda] = @Tipo_Comanda, [Num_Comanda] = @Num_Comanda"& _ 
                ", [Salon_Barra] = @Salon_Barra, [NumeroReferencia] = @NumeroReferencia, [NombreSa"& _ 
                "lon] = @NombreSalon, [NombreEmpleadoApertura] = @NombreEmpleadoApertura, [Comens"& _ 
                "ales] = @Comensales, [FechaYHoraPrimeraLinea] = @FechaYHoraPrimeraLinea, [FechaYH"& _ 
                "oraSalida] = @FechaYHoraSalida WHERE (([NumComandaHistorico] = @Original_NumComa"& _ 
                "ndaHistorico) AND ([Terminal] = @Original_Terminal) AND ([Tipo_Comanda] = @Origi"& _ 
                "nal_Tipo_Comanda) AND ([Num_Comanda] = @Original_Num_Comanda) AND ([Salon_Barra]"& _ 
                " = @Original_Salon_Barra) AND ([NumeroReferencia] = @Original_NumeroReferencia) "& _ 
                "AND ([NombreSalon] = @Original_NombreSalon) AND ([NombreEmpleadoApertura] = @Ori"& _ 
                "ginal_NombreEmpleadoApertura) AND ([Comensales] = @Original_Comensales) AND ([Fe"& _ 
                "chaYHoraPrimeraLinea] = @Original_FechaYHoraPrimeraLinea) AND ([FechaYHoraSalida"& _ 
                "] = @Original_FechaYHoraSalida));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT NumComandaHistorico, Terminal, Tipo_Comand"& _ 
                "a, Num_Comanda, Salon_Barra, NumeroReferencia, NombreSalon, NombreEmpleadoApertu"& _ 
                "ra, Comensales, FechaYHoraPrimeraLinea, FechaYHoraSalida FROM HistoricoComandas W"& _ 
                "HERE (NumComandaHistorico = @NumComandaHistorico)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumComandaHistorico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumComandaHistorico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Comanda", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroReferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "NumeroReferencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreSalon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreSalon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NombreEmpleadoApertura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpleadoApertura", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comensales", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaYHoraPrimeraLinea", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHoraPrimeraLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaYHoraSalida", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHoraSalida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumComandaHistorico", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumComandaHistorico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Comanda", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Barra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Salon_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroReferencia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "NumeroReferencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreSalon", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreSalon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NombreEmpleadoApertura", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NombreEmpleadoApertura", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comensales", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaYHoraPrimeraLinea", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHoraPrimeraLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaYHoraSalida", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHoraSalida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.CocinaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        NumComandaHistorico, Terminal, Tipo_Comanda, Num_Comanda, Salon_Ba"& _ 
                "rra, NumeroReferencia, NombreSalon, NombreEmpleadoApertura, Comensales, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         FechaYHoraPrimeraLinea, FechaYHoraSalida"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Hist"& _ 
                "oricoComandas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsHistorico.HistoricoComandasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsHistorico.HistoricoComandasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsHistorico.HistoricoComandasDataTable = New DsHistorico.HistoricoComandasDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsHistorico.HistoricoComandasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsHistorico) As Integer
            Return Me.Adapter.Update(dataSet, "HistoricoComandas")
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
        Public Overloads Overridable Function Delete(ByVal Original_NumComandaHistorico As Integer, ByVal Original_Terminal As Decimal, ByVal Original_Tipo_Comanda As Byte, ByVal Original_Num_Comanda As Decimal, ByVal Original_Salon_Barra As Decimal, ByVal Original_NumeroReferencia As Decimal, ByVal Original_NombreSalon As String, ByVal Original_NombreEmpleadoApertura As String, ByVal Original_Comensales As Short, ByVal Original_FechaYHoraPrimeraLinea As Date, ByVal Original_FechaYHoraSalida As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_NumComandaHistorico,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Tipo_Comanda,Byte)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Num_Comanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_NumeroReferencia,Decimal)
            If (Original_NombreSalon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreSalon")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_NombreSalon,String)
            End If
            If (Original_NombreEmpleadoApertura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreEmpleadoApertura")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_NombreEmpleadoApertura,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Comensales,Short)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_FechaYHoraPrimeraLinea,Date)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_FechaYHoraSalida,Date)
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
        Public Overloads Overridable Function Insert(ByVal NumComandaHistorico As Integer, ByVal Terminal As Decimal, ByVal Tipo_Comanda As Byte, ByVal Num_Comanda As Decimal, ByVal Salon_Barra As Decimal, ByVal NumeroReferencia As Decimal, ByVal NombreSalon As String, ByVal NombreEmpleadoApertura As String, ByVal Comensales As Short, ByVal FechaYHoraPrimeraLinea As Date, ByVal FechaYHoraSalida As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(NumComandaHistorico,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Tipo_Comanda,Byte)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Num_Comanda,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(NumeroReferencia,Decimal)
            If (NombreSalon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreSalon")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(NombreSalon,String)
            End If
            If (NombreEmpleadoApertura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreEmpleadoApertura")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(NombreEmpleadoApertura,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Comensales,Short)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(FechaYHoraPrimeraLinea,Date)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(FechaYHoraSalida,Date)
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
        Public Overloads Overridable Function Update(ByVal NumComandaHistorico As Integer, ByVal Terminal As Decimal, ByVal Tipo_Comanda As Byte, ByVal Num_Comanda As Decimal, ByVal Salon_Barra As Decimal, ByVal NumeroReferencia As Decimal, ByVal NombreSalon As String, ByVal NombreEmpleadoApertura As String, ByVal Comensales As Short, ByVal FechaYHoraPrimeraLinea As Date, ByVal FechaYHoraSalida As Date, ByVal Original_NumComandaHistorico As Integer, ByVal Original_Terminal As Decimal, ByVal Original_Tipo_Comanda As Byte, ByVal Original_Num_Comanda As Decimal, ByVal Original_Salon_Barra As Decimal, ByVal Original_NumeroReferencia As Decimal, ByVal Original_NombreSalon As String, ByVal Original_NombreEmpleadoApertura As String, ByVal Original_Comensales As Short, ByVal Original_FechaYHoraPrimeraLinea As Date, ByVal Original_FechaYHoraSalida As Date) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(NumComandaHistorico,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Tipo_Comanda,Byte)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Num_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(NumeroReferencia,Decimal)
            If (NombreSalon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreSalon")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(NombreSalon,String)
            End If
            If (NombreEmpleadoApertura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NombreEmpleadoApertura")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(NombreEmpleadoApertura,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Comensales,Short)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FechaYHoraPrimeraLinea,Date)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(FechaYHoraSalida,Date)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_NumComandaHistorico,Integer)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Tipo_Comanda,Byte)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Num_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Salon_Barra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_NumeroReferencia,Decimal)
            If (Original_NombreSalon Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreSalon")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_NombreSalon,String)
            End If
            If (Original_NombreEmpleadoApertura Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NombreEmpleadoApertura")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_NombreEmpleadoApertura,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Comensales,Short)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_FechaYHoraPrimeraLinea,Date)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_FechaYHoraSalida,Date)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Tipo_Comanda As Byte, ByVal Num_Comanda As Decimal, ByVal Salon_Barra As Decimal, ByVal NumeroReferencia As Decimal, ByVal NombreSalon As String, ByVal NombreEmpleadoApertura As String, ByVal Comensales As Short, ByVal FechaYHoraPrimeraLinea As Date, ByVal FechaYHoraSalida As Date, ByVal Original_NumComandaHistorico As Integer, ByVal Original_Terminal As Decimal, ByVal Original_Tipo_Comanda As Byte, ByVal Original_Num_Comanda As Decimal, ByVal Original_Salon_Barra As Decimal, ByVal Original_NumeroReferencia As Decimal, ByVal Original_NombreSalon As String, ByVal Original_NombreEmpleadoApertura As String, ByVal Original_Comensales As Short, ByVal Original_FechaYHoraPrimeraLinea As Date, ByVal Original_FechaYHoraSalida As Date) As Integer
            Return Me.Update(Original_NumComandaHistorico, Terminal, Tipo_Comanda, Num_Comanda, Salon_Barra, NumeroReferencia, NombreSalon, NombreEmpleadoApertura, Comensales, FechaYHoraPrimeraLinea, FechaYHoraSalida, Original_NumComandaHistorico, Original_Terminal, Original_Tipo_Comanda, Original_Num_Comanda, Original_Salon_Barra, Original_NumeroReferencia, Original_NombreSalon, Original_NombreEmpleadoApertura, Original_Comensales, Original_FechaYHoraPrimeraLinea, Original_FechaYHoraSalida)
        End Function
    End Class
    
End Namespace
