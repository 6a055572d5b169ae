Option Strict Off
Option Explicit On

Namespace DsGuardarropaTPVTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PerchaTableAdapter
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
            tableMapping.DataSetTable = "Percha"
            tableMapping.ColumnMappings.Add("Guardarropa_Codigo", "Guardarropa_Codigo")
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Ocupada", "Ocupada")
            tableMapping.ColumnMappings.Add("DocSerie", "DocSerie")
            tableMapping.ColumnMappings.Add("DocTipo", "DocTipo")
            tableMapping.ColumnMappings.Add("DocNumero", "DocNumero")
            tableMapping.ColumnMappings.Add("DocTerminal", "DocTerminal")
            tableMapping.ColumnMappings.Add("DocFecha", "DocFecha")
            tableMapping.ColumnMappings.Add("DocLinea", "DocLinea")
            tableMapping.ColumnMappings.Add("FechaYHora", "FechaYHora")
            tableMapping.ColumnMappings.Add("NumImpresiones", "NumImpresiones")
            tableMapping.ColumnMappings.Add("Numero_Prendas", "Numero_Prendas")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Percha] WHERE (([Guardarropa_Codigo] = @Original_Guardarropa_C"& _ 
                "odigo) AND ([Numero] = @Original_Numero) AND ([Ocupada] = @Original_Ocupada) AND"& _ 
                " ([DocSerie] = @Original_DocSerie) AND ([DocTipo] = @Original_DocTipo) AND ([DocN"& _ 
                "umero] = @Original_DocNumero) AND ([DocTerminal] = @Original_DocTerminal) AND (["& _ 
                "DocFecha] = @Original_DocFecha) AND ([DocLinea] = @Original_DocLinea) AND ([Fecha"& _ 
                "YHora] = @Original_FechaYHora) AND ([NumImpresiones] = @Original_NumImpresiones)"& _ 
                " AND ([Numero_Prendas] = @Original_Numero_Prendas))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Guardarropa_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Guardarropa_Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ocupada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ocupada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocSerie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocTipo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocTipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocNumero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocNumero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocTerminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocFecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocFecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocLinea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaYHora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumImpresiones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumImpresiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Prendas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Numero_Prendas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Percha] ([Guardarropa_Codigo], [Numero], [Ocupada], [DocSerie]"& _ 
                ", [DocTipo], [DocNumero], [DocTerminal], [DocFecha], [DocLinea], [FechaYHora], [N"& _ 
                "umImpresiones], [Numero_Prendas]) VALUES (@Guardarropa_Codigo, @Numero, @Ocupada"& _ 
                ", @DocSerie, @DocTipo, @DocNumero, @DocTerminal, @DocFecha, @DocLinea, @FechaYHo"& _ 
                "ra, @NumImpresiones, @Numero_Prendas);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Guardarropa_Codigo, Numer"& _ 
                "o, Ocupada, DocSerie, DocTipo, DocNumero, DocTerminal, DocFecha, DocLinea, FechaY"& _ 
                "Hora, NumImpresiones, Numero_Prendas FROM Percha WHERE (Guardarropa_Codigo = @Gu"& _ 
                "ardarropa_Codigo) AND (Numero = @Numero)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Guardarropa_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Guardarropa_Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ocupada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ocupada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocSerie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocTipo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocTipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocNumero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocNumero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocFecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocFecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocLinea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaYHora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumImpresiones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumImpresiones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Prendas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Numero_Prendas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Percha] SET [Guardarropa_Codigo] = @Guardarropa_Codigo, [Numero] = "& _ 
                "@Numero, [Ocupada] = @Ocupada, [DocSerie] = @DocSerie, [DocTipo] = @DocTipo, [Do"& _ 
                "cNumero] = @DocNumero, [DocTerminal] = @DocTerminal, [DocFecha] = @DocFecha, [Doc"& _ 
                "Linea] = @DocLinea, [FechaYHora] = @FechaYHora, [NumImpresiones] = @NumImpresione"& _ 
                "s, [Numero_Prendas] = @Numero_Prendas WHERE (([Guardarropa_Codigo] = @Original_Gu"& _ 
                "ardarropa_Codigo) AND ([Numero] = @Original_Numero) AND ([Ocupada] = @Original_O"& _ 
                "cupada) AND ([DocSerie] = @Original_DocSerie) AND ([DocTipo] = @Original_DocTipo"& _ 
                ") AND ([DocNumero] = @Original_DocNumero) AND ([DocTerminal] = @Original_DocTermi"& _ 
                "nal) AND ([DocFecha] = @Original_DocFecha) AND ([DocLinea] = @Original_DocLinea)"& _ 
                " AND ([FechaYHora] = @Original_FechaYHora) AND ([NumImpresiones] = @Original_NumI"& _ 
                "mpresiones) AND ([Numero_Prendas] = @Original_Numero_Prendas));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Guardarro"& _ 
                "pa_Codigo, Numero, Ocupada, DocSerie, DocTipo, DocNumero, DocTerminal, DocFecha,"& _ 
                " DocLinea, FechaYHora, NumImpresiones, Numero_Prendas FROM Percha WHERE (Guardarr"& _ 
                "opa_Codigo = @Guardarropa_Codigo) AND (Numero = @Numero)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Guardarropa_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Guardarropa_Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ocupada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ocupada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocSerie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocTipo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocTipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocNumero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocNumero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocFecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocFecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocLinea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FechaYHora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumImpresiones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumImpresiones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Prendas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Numero_Prendas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Guardarropa_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Guardarropa_Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ocupada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ocupada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocSerie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocTipo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocTipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocNumero", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocNumero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocTerminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocFecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocFecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocLinea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FechaYHora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaYHora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumImpresiones", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumImpresiones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Prendas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Numero_Prendas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Guardarropa_Codigo, Numero, Ocupada, DocSerie, DocTipo, DocNumero, DocTerm"& _ 
                "inal, DocFecha, DocLinea, FechaYHora, NumImpresiones, Numero_Prendas FROM dbo.Pe"& _ 
                "rcha"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsGuardarropaTPV.PerchaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsGuardarropaTPV.PerchaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsGuardarropaTPV.PerchaDataTable = New DsGuardarropaTPV.PerchaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsGuardarropaTPV.PerchaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsGuardarropaTPV) As Integer
            Return Me.Adapter.Update(dataSet, "Percha")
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
        Public Overloads Overridable Function Delete(ByVal Original_Guardarropa_Codigo As Decimal, ByVal Original_Numero As Decimal, ByVal Original_Ocupada As Boolean, ByVal Original_DocSerie As String, ByVal Original_DocTipo As Decimal, ByVal Original_DocNumero As Decimal, ByVal Original_DocTerminal As Decimal, ByVal Original_DocFecha As Date, ByVal Original_DocLinea As Decimal, ByVal Original_FechaYHora As Date, ByVal Original_NumImpresiones As Decimal, ByVal Original_Numero_Prendas As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Guardarropa_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Ocupada,Boolean)
            If (Original_DocSerie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocSerie")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_DocSerie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_DocTipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_DocNumero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_DocTerminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_DocFecha,Date)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DocLinea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_FechaYHora,Date)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_NumImpresiones,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Numero_Prendas,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Guardarropa_Codigo As Decimal, ByVal Numero As Decimal, ByVal Ocupada As Boolean, ByVal DocSerie As String, ByVal DocTipo As Decimal, ByVal DocNumero As Decimal, ByVal DocTerminal As Decimal, ByVal DocFecha As Date, ByVal DocLinea As Decimal, ByVal FechaYHora As Date, ByVal NumImpresiones As Decimal, ByVal Numero_Prendas As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Guardarropa_Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Ocupada,Boolean)
            If (DocSerie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocSerie")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(DocSerie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(DocTipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(DocNumero,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(DocTerminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(DocFecha,Date)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(DocLinea,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(FechaYHora,Date)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(NumImpresiones,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Numero_Prendas,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Guardarropa_Codigo As Decimal, ByVal Numero As Decimal, ByVal Ocupada As Boolean, ByVal DocSerie As String, ByVal DocTipo As Decimal, ByVal DocNumero As Decimal, ByVal DocTerminal As Decimal, ByVal DocFecha As Date, ByVal DocLinea As Decimal, ByVal FechaYHora As Date, ByVal NumImpresiones As Decimal, ByVal Numero_Prendas As Decimal, ByVal Original_Guardarropa_Codigo As Decimal, ByVal Original_Numero As Decimal, ByVal Original_Ocupada As Boolean, ByVal Original_DocSerie As String, ByVal Original_DocTipo As Decimal, ByVal Original_DocNumero As Decimal, ByVal Original_DocTerminal As Decimal, ByVal Original_DocFecha As Date, ByVal Original_DocLinea As Decimal, ByVal Original_FechaYHora As Date, ByVal Original_NumImpresiones As Decimal, ByVal Original_Numero_Prendas As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Guardarropa_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Ocupada,Boolean)
            If (DocSerie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocSerie")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DocSerie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DocTipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DocNumero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DocTerminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DocFecha,Date)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DocLinea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FechaYHora,Date)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(NumImpresiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Numero_Prendas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Guardarropa_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Ocupada,Boolean)
            If (Original_DocSerie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocSerie")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_DocSerie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_DocTipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_DocNumero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_DocTerminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_DocFecha,Date)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_DocLinea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_FechaYHora,Date)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_NumImpresiones,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Numero_Prendas,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Ocupada As Boolean, ByVal DocSerie As String, ByVal DocTipo As Decimal, ByVal DocNumero As Decimal, ByVal DocTerminal As Decimal, ByVal DocFecha As Date, ByVal DocLinea As Decimal, ByVal FechaYHora As Date, ByVal NumImpresiones As Decimal, ByVal Numero_Prendas As Decimal, ByVal Original_Guardarropa_Codigo As Decimal, ByVal Original_Numero As Decimal, ByVal Original_Ocupada As Boolean, ByVal Original_DocSerie As String, ByVal Original_DocTipo As Decimal, ByVal Original_DocNumero As Decimal, ByVal Original_DocTerminal As Decimal, ByVal Original_DocFecha As Date, ByVal Original_DocLinea As Decimal, ByVal Original_FechaYHora As Date, ByVal Original_NumImpresiones As Decimal, ByVal Original_Numero_Prendas As Decimal) As Integer
            Return Me.Update(Original_Guardarropa_Codigo, Original_Numero, Ocupada, DocSerie, DocTipo, DocNumero, DocTerminal, DocFecha, DocLinea, FechaYHora, NumImpresiones, Numero_Prendas, Original_Guardarropa_Codigo, Original_Numero, Original_Ocupada, Original_DocSerie, Original_DocTipo, Original_DocNumero, Original_DocTerminal, Original_DocFecha, Original_DocLinea, Original_FechaYHora, Original_NumImpresiones, Original_Numero_Prendas)
        End Function
    End Class
    
End Namespace
