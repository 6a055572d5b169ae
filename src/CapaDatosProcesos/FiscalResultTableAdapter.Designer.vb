Option Strict On
Option Explicit On
Option Infer On

<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
Partial Public Class FiscalResultTableAdapter
    Inherits Global.System.ComponentModel.Component

    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "ControlFiscal_ResultadoFirma"
        tableMapping.ColumnMappings.Add("Serie", "Serie")
        tableMapping.ColumnMappings.Add("Numero", "Numero")
        tableMapping.ColumnMappings.Add("Fecha", "Fecha")
        tableMapping.ColumnMappings.Add("Serializacion", "Serializacion")
        tableMapping.ColumnMappings.Add("EstadoFactura", "EstadoFactura")
        tableMapping.ColumnMappings.Add("NIF", "NIF")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[ControlFiscal_ResultadoFirma] WHERE (([Serie] = @Original_Ser" & _
            "ie) AND ([Numero] = @Original_Numero) AND ([Fecha] = @Original_Fecha) AND ([Esta" & _
            "doFactura] = @Original_EstadoFactura) AND ([NIF] = @Original_NIF))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Serie", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Numero", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Fecha", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstadoFactura", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EstadoFactura", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NIF", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[ControlFiscal_ResultadoFirma] ([Serie], [Numero], [Fecha], [S" & _
            "erializacion], [EstadoFactura], [NIF]) VALUES (@Serie, @Numero, @Fecha, @Serializ" & _
            "acion, @EstadoFactura, @NIF);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT Serie, Numero, Fe" & _
            "cha, Serializacion, EstadoFactura, NIF FROM ControlFiscal_ResultadoFirma WHERE (" & _
            "Numero = @Numero) AND (Serie = @Serie)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Serie", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Numero", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Fecha", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serializacion", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Serializacion", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstadoFactura", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EstadoFactura", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NIF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[ControlFiscal_ResultadoFirma] SET [Serie] = @Serie, [Numero] = @Nu" & _
            "mero, [Fecha] = @Fecha, [Serializacion] = @Serializacion, [EstadoFactura] = @Est" & _
            "adoFactura, [NIF] = @NIF WHERE (([Serie] = @Original_Serie) AND ([Numero] = @Ori" & _
            "ginal_Numero) AND ([Fecha] = @Original_Fecha) AND ([EstadoFactura] = @Original_E" & _
            "stadoFactura) AND ([NIF] = @Original_NIF));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT Serie, Numero, Fe" & _
            "cha, Serializacion, EstadoFactura, NIF FROM ControlFiscal_ResultadoFirma WHERE (" & _
            "Numero = @Numero) AND (Serie = @Serie)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Serie", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Numero", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Fecha", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serializacion", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Serializacion", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstadoFactura", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EstadoFactura", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NIF", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Serie", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Numero", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Fecha", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstadoFactura", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EstadoFactura", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NIF", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
    End Sub

    Private _connection As Global.System.Data.SqlClient.SqlConnection
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    Private _clearBeforeFill As Boolean

    ' The adapter's other half, as the TableAdapter designer writes it: its connection (the
    ' program's TpvNet connection string), transaction, data adapter, select command, Fill, GetData
    ' and Update.
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then Me.Adapter.InsertCommand.Connection = value
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then Me.Adapter.DeleteCommand.Connection = value
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then Me.Adapter.UpdateCommand.Connection = value
            For Each comando As Global.System.Data.SqlClient.SqlCommand In Me.CommandCollection
                If (Not (comando) Is Nothing) Then comando.Connection = value
            Next
        End Set
    End Property

    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
            Me._transaction = value
            For Each comando As Global.System.Data.SqlClient.SqlCommand In Me.CommandCollection
                comando.Transaction = Me._transaction
            Next
            If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then Me.Adapter.DeleteCommand.Transaction = Me._transaction
            If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then Me.Adapter.InsertCommand.Transaction = Me._transaction
            If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then Me.Adapter.UpdateCommand.Transaction = Me._transaction
        End Set
    End Property

    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        Me.ClearBeforeFill = True
    End Sub

    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = Global.CapaDatosProcesos.My.MySettings.Default.TpvNetConnectionString
    End Sub

    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT * FROM [dbo].[ControlFiscal_ResultadoFirma]"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    Public Overridable Function Fill(ByVal dataTable As DsControlFiscal.ControlFiscal_ResultadoFirmaDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        Return Me.Adapter.Fill(dataTable)
    End Function

    Public Overridable Function GetData() As DsControlFiscal.ControlFiscal_ResultadoFirmaDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As New DsControlFiscal.ControlFiscal_ResultadoFirmaDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    Public Overridable Function Update(ByVal dataTable As DsControlFiscal.ControlFiscal_ResultadoFirmaDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function

End Class
