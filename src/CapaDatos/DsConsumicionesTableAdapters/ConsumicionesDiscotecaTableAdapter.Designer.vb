Option Strict Off
Option Explicit On

Namespace DsConsumicionesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ConsumicionesDiscotecaTableAdapter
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
            tableMapping.DataSetTable = "ConsumicionesDiscoteca"
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("AdultoMenor", "AdultoMenor")
            tableMapping.ColumnMappings.Add("TipoPrecio", "TipoPrecio")
            tableMapping.ColumnMappings.Add("Gastada", "Gastada")
            tableMapping.ColumnMappings.Add("Disponible", "Disponible")
            tableMapping.ColumnMappings.Add("DocVenta_Tipo", "DocVenta_Tipo")
            tableMapping.ColumnMappings.Add("DocVenta_Numero", "DocVenta_Numero")
            tableMapping.ColumnMappings.Add("DocVenta_Terminal", "DocVenta_Terminal")
            tableMapping.ColumnMappings.Add("DocVenta_Fecha", "DocVenta_Fecha")
            tableMapping.ColumnMappings.Add("DocVenta_Hora", "DocVenta_Hora")
            tableMapping.ColumnMappings.Add("DocVenta_Serie", "DocVenta_Serie")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ConsumicionesDiscoteca] WHERE (([Numero] = @Original_Numero) AND (["& _ 
                "AdultoMenor] = @Original_AdultoMenor) AND ([TipoPrecio] = @Original_TipoPrecio) "& _ 
                "AND ([Gastada] = @Original_Gastada) AND ([Disponible] = @Original_Disponible) AN"& _ 
                "D ([DocVenta_Tipo] = @Original_DocVenta_Tipo) AND ([DocVenta_Numero] = @Original"& _ 
                "_DocVenta_Numero) AND ([DocVenta_Terminal] = @Original_DocVenta_Terminal) AND (["& _ 
                "DocVenta_Fecha] = @Original_DocVenta_Fecha) AND ([DocVenta_Hora] = @Original_Doc"& _ 
                "Venta_Hora) AND ([DocVenta_Serie] = @Original_DocVenta_Serie))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AdultoMenor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "AdultoMenor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gastada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disponible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disponible", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocVenta_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocVenta_Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocVenta_Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Hora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ConsumicionesDiscoteca] ([Numero], [AdultoMenor], [TipoPrecio], [Gas"& _ 
                "tada], [Disponible], [DocVenta_Tipo], [DocVenta_Numero], [DocVenta_Terminal], [D"& _ 
                "ocVenta_Fecha], [DocVenta_Hora], [DocVenta_Serie]) VALUES (@Numero, @AdultoMenor"& _ 
                ", @TipoPrecio, @Gastada, @Disponible, @DocVenta_Tipo, @DocVenta_Numero, @DocVenta"& _ 
                "_Terminal, @DocVenta_Fecha, @DocVenta_Hora, @DocVenta_Serie);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Numero, AdultoMenor, TipoPrecio, Gastad"& _ 
                "a, Disponible, DocVenta_Tipo, DocVenta_Numero, DocVenta_Terminal, DocVenta_Fecha,"& _ 
                " DocVenta_Hora, DocVenta_Serie FROM ConsumicionesDiscoteca WHERE (Numero = @Nume"& _ 
                "ro)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AdultoMenor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "AdultoMenor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gastada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disponible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disponible", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocVenta_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocVenta_Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocVenta_Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Hora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ConsumicionesDiscoteca] SET [Numero] = @Numero, [AdultoMenor] = @AdultoMe"& _ 
                "nor, [TipoPrecio] = @TipoPrecio, [Gastada] = @Gastada, [Disponible] = @Disponibl"& _ 
                "e, [DocVenta_Tipo] = @DocVenta_Tipo, [DocVenta_Numero] = @DocVenta_Numero, [DocV"& _ 
                "enta_Terminal] = @DocVenta_Terminal, [DocVenta_Fecha] = @DocVenta_Fecha, [DocVen"& _ 
                "ta_Hora] = @DocVenta_Hora, [DocVenta_Serie] = @DocVenta_Serie WHERE (([Numero] ="& _ 
                " @Original_Numero) AND ([AdultoMenor] = @Original_AdultoMenor) AND ([TipoPrecio] "& _ 
                "= @Original_TipoPrecio) AND ([Gastada] = @Original_Gastada) AND ([Disponible] = @"& _ 
                "Original_Disponible) AND ([DocVenta_Tipo] = @Original_DocVenta_Tipo) AND ([DocVe"& _ 
                "nta_Numero] = @Original_DocVenta_Numero) AND ([DocVenta_Terminal] = @Original_Doc"& _ 
                "Venta_Terminal) AND ([DocVenta_Fecha] = @Original_DocVenta_Fecha) AND ([DocVenta_"& _ 
                "Hora] = @Original_DocVenta_Hora) AND ([DocVenta_Serie] = @Original_DocVenta_Serie"& _ 
                "));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Numero, AdultoMenor, TipoPrecio, Gastada, Disponib"& _ 
                "le, DocVenta_Tipo, DocVenta_Numero, DocVenta_Terminal, DocVenta_Fecha, DocVenta_H"& _ 
                "ora, DocVenta_Serie FROM ConsumicionesDiscoteca WHERE (Numero = @Numero)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AdultoMenor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "AdultoMenor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoPrecio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gastada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disponible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disponible", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocVenta_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocVenta_Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocVenta_Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Hora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocVenta_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AdultoMenor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "AdultoMenor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoPrecio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoPrecio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gastada", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disponible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disponible", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocVenta_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocVenta_Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocVenta_Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Hora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocVenta_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocVenta_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Numero, AdultoMenor, TipoPrecio, Gastada, Disponible, DocVenta_Tipo"& _ 
                ", DocVenta_Numero, DocVenta_Terminal, DocVenta_Fecha, DocVenta_Hora, DocVenta_Ser"& _ 
                "ie"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ConsumicionesDiscoteca"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConsumiciones.ConsumicionesDiscotecaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConsumiciones.ConsumicionesDiscotecaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConsumiciones.ConsumicionesDiscotecaDataTable = New DsConsumiciones.ConsumicionesDiscotecaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConsumiciones.ConsumicionesDiscotecaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConsumiciones) As Integer
            Return Me.Adapter.Update(dataSet, "ConsumicionesDiscoteca")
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
        Public Overloads Overridable Function Delete(ByVal Original_Numero As Decimal, ByVal Original_AdultoMenor As Decimal, ByVal Original_TipoPrecio As Decimal, ByVal Original_Gastada As Boolean, ByVal Original_Disponible As Boolean, ByVal Original_DocVenta_Tipo As Decimal, ByVal Original_DocVenta_Numero As Decimal, ByVal Original_DocVenta_Terminal As Decimal, ByVal Original_DocVenta_Fecha As Date, ByVal Original_DocVenta_Hora As Date, ByVal Original_DocVenta_Serie As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_AdultoMenor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_TipoPrecio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Gastada,Boolean)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Disponible,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_DocVenta_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_DocVenta_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_DocVenta_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DocVenta_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_DocVenta_Hora,Date)
            If (Original_DocVenta_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocVenta_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_DocVenta_Serie,String)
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
        Public Overloads Overridable Function Insert(ByVal Numero As Decimal, ByVal AdultoMenor As Decimal, ByVal TipoPrecio As Decimal, ByVal Gastada As Boolean, ByVal Disponible As Boolean, ByVal DocVenta_Tipo As Decimal, ByVal DocVenta_Numero As Decimal, ByVal DocVenta_Terminal As Decimal, ByVal DocVenta_Fecha As Date, ByVal DocVenta_Hora As Date, ByVal DocVenta_Serie As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(AdultoMenor,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(TipoPrecio,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Gastada,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Disponible,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(DocVenta_Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(DocVenta_Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(DocVenta_Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(DocVenta_Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(DocVenta_Hora,Date)
            If (DocVenta_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocVenta_Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DocVenta_Serie,String)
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
        Public Overloads Overridable Function Update(ByVal Numero As Decimal, ByVal AdultoMenor As Decimal, ByVal TipoPrecio As Decimal, ByVal Gastada As Boolean, ByVal Disponible As Boolean, ByVal DocVenta_Tipo As Decimal, ByVal DocVenta_Numero As Decimal, ByVal DocVenta_Terminal As Decimal, ByVal DocVenta_Fecha As Date, ByVal DocVenta_Hora As Date, ByVal DocVenta_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_AdultoMenor As Decimal, ByVal Original_TipoPrecio As Decimal, ByVal Original_Gastada As Boolean, ByVal Original_Disponible As Boolean, ByVal Original_DocVenta_Tipo As Decimal, ByVal Original_DocVenta_Numero As Decimal, ByVal Original_DocVenta_Terminal As Decimal, ByVal Original_DocVenta_Fecha As Date, ByVal Original_DocVenta_Hora As Date, ByVal Original_DocVenta_Serie As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AdultoMenor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TipoPrecio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Gastada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Disponible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DocVenta_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DocVenta_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DocVenta_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DocVenta_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DocVenta_Hora,Date)
            If (DocVenta_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocVenta_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DocVenta_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_AdultoMenor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_TipoPrecio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Gastada,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Disponible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_DocVenta_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_DocVenta_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_DocVenta_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_DocVenta_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_DocVenta_Hora,Date)
            If (Original_DocVenta_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocVenta_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_DocVenta_Serie,String)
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
        Public Overloads Overridable Function Update(ByVal AdultoMenor As Decimal, ByVal TipoPrecio As Decimal, ByVal Gastada As Boolean, ByVal Disponible As Boolean, ByVal DocVenta_Tipo As Decimal, ByVal DocVenta_Numero As Decimal, ByVal DocVenta_Terminal As Decimal, ByVal DocVenta_Fecha As Date, ByVal DocVenta_Hora As Date, ByVal DocVenta_Serie As String, ByVal Original_Numero As Decimal, ByVal Original_AdultoMenor As Decimal, ByVal Original_TipoPrecio As Decimal, ByVal Original_Gastada As Boolean, ByVal Original_Disponible As Boolean, ByVal Original_DocVenta_Tipo As Decimal, ByVal Original_DocVenta_Numero As Decimal, ByVal Original_DocVenta_Terminal As Decimal, ByVal Original_DocVenta_Fecha As Date, ByVal Original_DocVenta_Hora As Date, ByVal Original_DocVenta_Serie As String) As Integer
            Return Me.Update(Original_Numero, AdultoMenor, TipoPrecio, Gastada, Disponible, DocVenta_Tipo, DocVenta_Numero, DocVenta_Terminal, DocVenta_Fecha, DocVenta_Hora, DocVenta_Serie, Original_Numero, Original_AdultoMenor, Original_TipoPrecio, Original_Gastada, Original_Disponible, Original_DocVenta_Tipo, Original_DocVenta_Numero, Original_DocVenta_Terminal, Original_DocVenta_Fecha, Original_DocVenta_Hora, Original_DocVenta_Serie)
        End Function
    End Class
    
End Namespace
