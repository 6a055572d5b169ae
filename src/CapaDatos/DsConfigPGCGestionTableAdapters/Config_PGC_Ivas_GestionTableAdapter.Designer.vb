Option Strict Off
Option Explicit On

Namespace DsConfigPGCGestionTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_PGC_Ivas_GestionTableAdapter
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
            tableMapping.DataSetTable = "Config_PGC_Ivas_Gestion"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Iva", "Iva")
            tableMapping.ColumnMappings.Add("Recargo", "Recargo")
            tableMapping.ColumnMappings.Add("Cuenta_PGC_Ventas", "Cuenta_PGC_Ventas")
            tableMapping.ColumnMappings.Add("Cuenta_PGC_Recargo_Ventas", "Cuenta_PGC_Recargo_Ventas")
            tableMapping.ColumnMappings.Add("Cuenta_PGC_Ventas_Iva_Con_Recargo", "Cuenta_PGC_Ventas_Iva_Con_Recargo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Config_PGC_Ivas_Gestion] WHERE (([Serie] = @Original_Serie) A"& _ 
                "ND ([Linea] = @Original_Linea) AND ([Iva] = @Original_Iva) AND ([Recargo] = @Ori"& _ 
                "ginal_Recargo) AND ([Cuenta_PGC_Ventas] = @Original_Cuenta_PGC_Ventas) AND ([Cue"& _ 
                "nta_PGC_Recargo_Ventas] = @Original_Cuenta_PGC_Recargo_Ventas) AND ([Cuenta_PGC_"& _ 
                "Ventas_Iva_Con_Recargo] = @Original_Cuenta_PGC_Ventas_Iva_Con_Recargo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recargo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Recargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_PGC_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_PGC_Recargo_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Recargo_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_PGC_Ventas_Iva_Con_Recargo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Ventas_Iva_Con_Recargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Config_PGC_Ivas_Gestion] ([Serie], [Linea], [Iva], [Recargo],"& _ 
                " [Cuenta_PGC_Ventas], [Cuenta_PGC_Recargo_Ventas], [Cuenta_PGC_Ventas_Iva_Con_Re"& _ 
                "cargo]) VALUES (@Serie, @Linea, @Iva, @Recargo, @Cuenta_PGC_Ventas, @Cuenta_PGC_"& _ 
                "Recargo_Ventas, @Cuenta_PGC_Ventas_Iva_Con_Recargo);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Linea,"& _ 
                " Iva, Recargo, Cuenta_PGC_Ventas, Cuenta_PGC_Recargo_Ventas, Cuenta_PGC_Ventas_I"& _ 
                "va_Con_Recargo FROM Config_PGC_Ivas_Gestion WHERE (Linea = @Linea) AND (Serie = "& _ 
                "@Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recargo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Recargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_PGC_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_PGC_Recargo_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Recargo_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_PGC_Ventas_Iva_Con_Recargo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Ventas_Iva_Con_Recargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Config_PGC_Ivas_Gestion] SET [Serie] = @Serie, [Linea] = @Linea, ["& _ 
                "Iva] = @Iva, [Recargo] = @Recargo, [Cuenta_PGC_Ventas] = @Cuenta_PGC_Ventas, [Cu"& _ 
                "enta_PGC_Recargo_Ventas] = @Cuenta_PGC_Recargo_Ventas, [Cuenta_PGC_Ventas_Iva_Co"& _ 
                "n_Recargo] = @Cuenta_PGC_Ventas_Iva_Con_Recargo WHERE (([Serie] = @Original_Seri"& _ 
                "e) AND ([Linea] = @Original_Linea) AND ([Iva] = @Original_Iva) AND ([Recargo] = "& _ 
                "@Original_Recargo) AND ([Cuenta_PGC_Ventas] = @Original_Cuenta_PGC_Ventas) AND (["& _ 
                "Cuenta_PGC_Recargo_Ventas] = @Original_Cuenta_PGC_Recargo_Ventas) AND ([Cuenta_P"& _ 
                "GC_Ventas_Iva_Con_Recargo] = @Original_Cuenta_PGC_Ventas_Iva_Con_Recargo));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT Serie, Linea, Iva, Recargo, Cuenta_PGC_Ventas, Cuenta_PGC_Recargo_Ventas, Cue"& _ 
                "nta_PGC_Ventas_Iva_Con_Recargo FROM Config_PGC_Ivas_Gestion WHERE (Linea = @Line"& _ 
                "a) AND (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recargo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Recargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_PGC_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_PGC_Recargo_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Recargo_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_PGC_Ventas_Iva_Con_Recargo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Ventas_Iva_Con_Recargo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recargo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Recargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_PGC_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_PGC_Recargo_Ventas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Recargo_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_PGC_Ventas_Iva_Con_Recargo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC_Ventas_Iva_Con_Recargo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Serie, Linea, Iva, Recargo, Cuenta_PGC_Ventas, Cuenta_PGC_Recargo_Ventas, "& _ 
                "Cuenta_PGC_Ventas_Iva_Con_Recargo FROM dbo.Config_PGC_Ivas_Gestion"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigPGCGestion.Config_PGC_Ivas_GestionDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigPGCGestion.Config_PGC_Ivas_GestionDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigPGCGestion.Config_PGC_Ivas_GestionDataTable = New DsConfigPGCGestion.Config_PGC_Ivas_GestionDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigPGCGestion.Config_PGC_Ivas_GestionDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigPGCGestion) As Integer
            Return Me.Adapter.Update(dataSet, "Config_PGC_Ivas_Gestion")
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
        Public Overloads Overridable Function Delete(ByVal Original_Serie As String, ByVal Original_Linea As Decimal, ByVal Original_Iva As Decimal, ByVal Original_Recargo As Decimal, ByVal Original_Cuenta_PGC_Ventas As String, ByVal Original_Cuenta_PGC_Recargo_Ventas As String, ByVal Original_Cuenta_PGC_Ventas_Iva_Con_Recargo As String) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Iva,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Recargo,Decimal)
            If (Original_Cuenta_PGC_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC_Ventas")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Cuenta_PGC_Ventas,String)
            End If
            If (Original_Cuenta_PGC_Recargo_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC_Recargo_Ventas")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Cuenta_PGC_Recargo_Ventas,String)
            End If
            If (Original_Cuenta_PGC_Ventas_Iva_Con_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC_Ventas_Iva_Con_Recargo")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Cuenta_PGC_Ventas_Iva_Con_Recargo,String)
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
        Public Overloads Overridable Function Insert(ByVal Serie As String, ByVal Linea As Decimal, ByVal Iva As Decimal, ByVal Recargo As Decimal, ByVal Cuenta_PGC_Ventas As String, ByVal Cuenta_PGC_Recargo_Ventas As String, ByVal Cuenta_PGC_Ventas_Iva_Con_Recargo As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Iva,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Recargo,Decimal)
            If (Cuenta_PGC_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Ventas")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Cuenta_PGC_Ventas,String)
            End If
            If (Cuenta_PGC_Recargo_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Recargo_Ventas")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Cuenta_PGC_Recargo_Ventas,String)
            End If
            If (Cuenta_PGC_Ventas_Iva_Con_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Ventas_Iva_Con_Recargo")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Cuenta_PGC_Ventas_Iva_Con_Recargo,String)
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
        Public Overloads Overridable Function Update(ByVal Serie As String, ByVal Linea As Decimal, ByVal Iva As Decimal, ByVal Recargo As Decimal, ByVal Cuenta_PGC_Ventas As String, ByVal Cuenta_PGC_Recargo_Ventas As String, ByVal Cuenta_PGC_Ventas_Iva_Con_Recargo As String, ByVal Original_Serie As String, ByVal Original_Linea As Decimal, ByVal Original_Iva As Decimal, ByVal Original_Recargo As Decimal, ByVal Original_Cuenta_PGC_Ventas As String, ByVal Original_Cuenta_PGC_Recargo_Ventas As String, ByVal Original_Cuenta_PGC_Ventas_Iva_Con_Recargo As String) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Iva,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Recargo,Decimal)
            If (Cuenta_PGC_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Cuenta_PGC_Ventas,String)
            End If
            If (Cuenta_PGC_Recargo_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Recargo_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Cuenta_PGC_Recargo_Ventas,String)
            End If
            If (Cuenta_PGC_Ventas_Iva_Con_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC_Ventas_Iva_Con_Recargo")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Cuenta_PGC_Ventas_Iva_Con_Recargo,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_Iva,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_Recargo,Decimal)
            If (Original_Cuenta_PGC_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Cuenta_PGC_Ventas,String)
            End If
            If (Original_Cuenta_PGC_Recargo_Ventas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC_Recargo_Ventas")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Cuenta_PGC_Recargo_Ventas,String)
            End If
            If (Original_Cuenta_PGC_Ventas_Iva_Con_Recargo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC_Ventas_Iva_Con_Recargo")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Cuenta_PGC_Ventas_Iva_Con_Recargo,String)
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
        Public Overloads Overridable Function Update(ByVal Iva As Decimal, ByVal Recargo As Decimal, ByVal Cuenta_PGC_Ventas As String, ByVal Cuenta_PGC_Recargo_Ventas As String, ByVal Cuenta_PGC_Ventas_Iva_Con_Recargo As String, ByVal Original_Serie As String, ByVal Original_Linea As Decimal, ByVal Original_Iva As Decimal, ByVal Original_Recargo As Decimal, ByVal Original_Cuenta_PGC_Ventas As String, ByVal Original_Cuenta_PGC_Recargo_Ventas As String, ByVal Original_Cuenta_PGC_Ventas_Iva_Con_Recargo As String) As Integer
            Return Me.Update(Original_Serie, Original_Linea, Iva, Recargo, Cuenta_PGC_Ventas, Cuenta_PGC_Recargo_Ventas, Cuenta_PGC_Ventas_Iva_Con_Recargo, Original_Serie, Original_Linea, Original_Iva, Original_Recargo, Original_Cuenta_PGC_Ventas, Original_Cuenta_PGC_Recargo_Ventas, Original_Cuenta_PGC_Ventas_Iva_Con_Recargo)
        End Function
    End Class
    
End Namespace
