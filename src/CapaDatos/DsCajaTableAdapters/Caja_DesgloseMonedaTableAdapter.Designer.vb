Option Strict Off
Option Explicit On

Namespace DsCajaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Caja_DesgloseMonedaTableAdapter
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
            tableMapping.DataSetTable = "Caja_DesgloseMoneda"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Turno", "Turno")
            tableMapping.ColumnMappings.Add("Unidades1", "Unidades1")
            tableMapping.ColumnMappings.Add("Unidades2", "Unidades2")
            tableMapping.ColumnMappings.Add("Unidades3", "Unidades3")
            tableMapping.ColumnMappings.Add("Unidades4", "Unidades4")
            tableMapping.ColumnMappings.Add("Unidades5", "Unidades5")
            tableMapping.ColumnMappings.Add("Unidades6", "Unidades6")
            tableMapping.ColumnMappings.Add("Unidades7", "Unidades7")
            tableMapping.ColumnMappings.Add("Unidades8", "Unidades8")
            tableMapping.ColumnMappings.Add("Unidades9", "Unidades9")
            tableMapping.ColumnMappings.Add("Unidades10", "Unidades10")
            tableMapping.ColumnMappings.Add("Unidades11", "Unidades11")
            tableMapping.ColumnMappings.Add("Unidades12", "Unidades12")
            tableMapping.ColumnMappings.Add("Unidades13", "Unidades13")
            tableMapping.ColumnMappings.Add("Unidades14", "Unidades14")
            tableMapping.ColumnMappings.Add("Unidades15", "Unidades15")
            tableMapping.ColumnMappings.Add("Unidades16", "Unidades16")
            tableMapping.ColumnMappings.Add("Unidades17", "Unidades17")
            tableMapping.ColumnMappings.Add("Unidades18", "Unidades18")
            tableMapping.ColumnMappings.Add("Importe1", "Importe1")
            tableMapping.ColumnMappings.Add("Importe2", "Importe2")
            tableMapping.ColumnMappings.Add("Importe3", "Importe3")
            tableMapping.ColumnMappings.Add("Importe4", "Importe4")
            tableMapping.ColumnMappings.Add("Importe5", "Importe5")
            tableMapping.ColumnMappings.Add("Importe6", "Importe6")
            tableMapping.ColumnMappings.Add("Importe7", "Importe7")
            tableMapping.ColumnMappings.Add("Importe8", "Importe8")
            tableMapping.ColumnMappings.Add("Importe9", "Importe9")
            tableMapping.ColumnMappings.Add("Importe10", "Importe10")
            tableMapping.ColumnMappings.Add("Importe11", "Importe11")
            tableMapping.ColumnMappings.Add("Importe12", "Importe12")
            tableMapping.ColumnMappings.Add("Importe13", "Importe13")
            tableMapping.ColumnMappings.Add("Importe14", "Importe14")
            tableMapping.ColumnMappings.Add("Importe15", "Importe15")
            tableMapping.ColumnMappings.Add("Importe16", "Importe16")
            tableMapping.ColumnMappings.Add("Importe17", "Importe17")
            tableMapping.ColumnMappings.Add("Importe18", "Importe18")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Caja_DesgloseMoneda] WHERE (([Terminal] = @Original_Terminal)"& _ 
                " AND ([Fecha] = @Original_Fecha) AND ([Linea] = @Original_Linea) AND ([Turno] = "& _ 
                "@Original_Turno) AND ([Unidades1] = @Original_Unidades1) AND ([Unidades2] = @Ori"& _ 
                "ginal_Unidades2) AND ([Unidades3] = @Original_Unidades3) AND ([Unidades4] = @Ori"& _ 
                "ginal_Unidades4) AND ([Unidades5] = @Original_Unidades5) AND ([Unidades6] = @Ori"& _ 
                "ginal_Unidades6) AND ([Unidades7] = @Original_Unidades7) AND ([Unidades8] = @Ori"& _ 
                "ginal_Unidades8) AND ([Unidades9] = @Original_Unidades9) AND ([Unidades10] = @Or"& _ 
                "iginal_Unidades10) AND ([Unidades11] = @Original_Unidades11) AND ([Unidades12] ="& _ 
                " @Original_Unidades12) AND ([Unidades13] = @Original_Unidades13) AND ([Unidades1"& _ 
                "4] = @Original_Unidades14) AND ([Unidades15] = @Original_Unidades15) AND ([Unida"& _ 
                "des16] = @Original_Unidades16) AND ([Unidades17] = @Original_Unidades17) AND ([U"& _ 
                "nidades18] = @Original_Unidades18) AND ([Importe1] = @Original_Importe1) AND ([I"& _ 
                "mporte2] = @Original_Importe2) AND ([Importe3] = @Original_Importe3) AND ([Impor"& _ 
                "te4] = @Original_Importe4) AND ([Importe5] = @Original_Importe5) AND ([Importe6]"& _ 
                " = @Original_Importe6) AND ([Importe7] = @Original_Importe7) AND ([Importe8] = @"& _ 
                "Original_Importe8) AND ([Importe9] = @Original_Importe9) AND ([Importe10] = @Ori"& _ 
                "ginal_Importe10) AND ([Importe11] = @Original_Importe11) AND ([Importe12] = @Ori"& _ 
                "ginal_Importe12) AND ([Importe13] = @Original_Importe13) AND ([Importe14] = @Ori"& _ 
                "ginal_Importe14) AND ([Importe15] = @Original_Importe15) AND ([Importe16] = @Ori"& _ 
                "ginal_Importe16) AND ([Importe17] = @Original_Importe17) AND ([Importe18] = @Ori"& _ 
                "ginal_Importe18))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, CType(0,Byte), "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, CType(0,Byte), "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, CType(0,Byte), "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, CType(0,Byte), "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Caja_DesgloseMoneda] ([Terminal], [Fecha], [Linea], [Turno], ["& _ 
                "Unidades1], [Unidades2], [Unidades3], [Unidades4], [Unidades5], [Unidades6], [Un"& _ 
                "idades7], [Unidades8], [Unidades9], [Unidades10], [Unidades11], [Unidades12], [U"& _ 
                "nidades13], [Unidades14], [Unidades15], [Unidades16], [Unidades17], [Unidades18]"& _ 
                ", [Importe1], [Importe2], [Importe3], [Importe4], [Importe5], [Importe6], [Impor"& _ 
                "te7], [Importe8], [Importe9], [Importe10], [Importe11], [Importe12], [Importe13]"& _ 
                ", [Importe14], [Importe15], [Importe16], [Importe17], [Importe18]) VALUES (@Term"& _ 
                "inal, @Fecha, @Linea, @Turno, @Unidades1, @Unidades2, @Unidades3, @Unidades4, @U"& _ 
                "nidades5, @Unidades6, @Unidades7, @Unidades8, @Unidades9, @Unidades10, @Unidades"& _ 
                "11, @Unidades12, @Unidades13, @Unidades14, @Unidades15, @Unidades16, @Unidades17"& _ 
                ", @Unidades18, @Importe1, @Importe2, @Importe3, @Importe4, @Importe5, @Importe6,"& _ 
                " @Importe7, @Importe8, @Importe9, @Importe10, @Importe11, @Importe12, @Importe13"& _ 
                ", @Importe14, @Importe15, @Importe16, @Importe17, @Importe18);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, "& _ 
                "Fecha, Linea, Turno, Unidades1, Unidades2, Unidades3, Unidades4, Unidades5, Unid"& _ 
                "ades6, Unidades7, Unidades8, Unidades9, Unidades10, Unidades11, Unidades12, Unid"& _ 
                "ades13, Unidades14, Unidades15, Unidades16, Unidades17, Unidades18, Importe1, Im"& _ 
                "porte2, Importe3, Importe4, Importe5, Importe6, Importe7, Importe8, Importe9, Im"& _ 
                "porte10, Importe11, Importe12, Importe13, Importe14, Importe15, Importe16, Impor"& _ 
                "te17, Importe18 FROM Caja_DesgloseMoneda WHERE (Fecha = @Fecha) AND (Linea = @Li"& _ 
                "nea) AND (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, CType(0,Byte), "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, CType(0,Byte), "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, CType(0,Byte), "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, CType(0,Byte), "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Caja_DesgloseMoneda] SET [Terminal] = @Terminal, [Fecha] = @Fecha, "& _ 
                "[Linea] = @Linea, [Turno] = @Turno, [Unidades1] = @Unidades1, [Unidades2] = @Uni"& _ 
                "dades2, [Unidades3] = @Unidades3, [Unidades4] = @Unidades4, [Unidades5] = @Unida"& _ 
                "des5, [Unidades6] = @Unidades6, [Unidades7] = @Unidades7, [Unidades8] = @Unidade"& _ 
                "s8, [Unidades9] = @Unidades9, [Unidades10] = @Unidades10, [Unidades11] = @Unidad"& _ 
                "es11, [Unidades12] = @Unidades12, [Unidades13] = @Unidades13, [Unidades14] = @Un"& _ 
                "idades14, [Unidades15] = @Unidades15, [Unidades16] = @Unidades16, [Unidades17] = "& _ 
                "@Unidades17, [Unidades18] = @Unidades18, [Importe1] = @Importe1, [Importe2] = @Im"& _ 
                "porte2, [Importe3] = @Importe3, [Importe4] = @Importe4, [Importe5] = @Importe5, ["& _ 
                "Importe6] = @Importe6, [Importe7] = @Importe7, [Importe8] = @Importe8, [Importe9"& _ 
                "] = @Importe9, [Importe10] = @Importe10, [Importe11] = @Importe11, [Importe12] = "& _ 
                "@Importe12, [Importe13] = @Importe13, [Importe14] = @Importe14, [Importe15] = @I"& _ 
                "mporte15, [Importe16] = @Importe16, [Importe17] = @Importe17, [Importe18] = @Imp"& _ 
                "orte18 WHERE (([Terminal] = @Original_Terminal) AND ([Fecha] = @Original_Fecha) "& _ 
                "AND ([Linea] = @Original_Linea) AND ([Turno] = @Original_Turno) AND ([Unidades1]"& _ 
                " = @Original_Unidades1) AND ([Unidades2] = @Original_Unidades2) AND ([Unidades3]"& _ 
                " = @Original_Unidades3) AND ([Unidades4] = @Original_Unidades4) AND ([Unidades5"& _ 
                "] = @Original_Unidades5) AND ([Unidades6] = @Original_Unidades6) AND ([Unidades7"& _ 
                "] = @Original_Unidades7) AND ([Unidades8] = @Original_Unidades8) AND ([Unidades9"& _ 
                "] = @Original_Unidades9) AND ([Unidades10] = @Original_Unidades10) AND ([Unidade"& _ 
                "s11] = @Original_Unidades11) AND ([Unidades12] = @Original_Unidades12) AND ([Uni"& _ 
                "dades13] = @Original_Unidades13) AND ([Unidades14] = @Original_Unidades14) AND (["& _ 
                "Unidades15] = @Original_Unidades15) AND ([Unidades16] = @Original_Unidades16) AN"& _ 
                "D ([Unidades17] = @Original_Unidades17) AND ([Unidades18] = @Original_Unidades18"& _ 
                ") AND ([Importe1] = @Original_Importe1) AND ([Importe2] = @Original_Importe2) AN"& _ 
                "D ([Importe3] = @Original_Importe3) AND ([Importe4] = @Original_Importe4) AND (["& _ 
                "Importe5] = @Original_Importe5) AND ([Importe6] = @Original_Importe6) AND ([Impor"& _ 
                "te7] = @Original_Importe7) AND ([Importe8] = @Original_Importe8) AND ([Importe9] "& _ 
                "= @Original_Importe9) AND ([Importe10] = @Original_Importe10) AND ([Importe11] ="& _ 
                " @Original_Importe11) AND ([Importe12] = @Original_Importe12) AND ([Importe13] ="& _ 
                " @Original_Importe13) AND ([Importe14] = @Original_Importe14) AND ([Importe15] ="& _ 
                " @Original_Importe15) AND ([Importe16] = @Original_Importe16) AND ([Importe17] ="& _ 
                " @Original_Importe17) AND ([Importe18] = @Original_Importe18));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Termin"& _ 
                "al, Fecha, Linea, Turno, Unidades1, Unidades2, Unidades3, Unidades4, Unidades5,"& _ 
                " Unidades6, Unidades7, Unidades8, Unidades9, Unidades10, Unidades11, Unidades12,"& _ 
                " Unidades13, Unidades14, Unidades15, Unidades16, Unidades17, Unidades18, Importe"& _ 
                "1, Importe2, Importe3, Importe4, Importe5, Importe6, Importe7, Importe8, Importe"& _ 
                "9, Importe10, Importe11, Importe12, Importe13, Importe14, Importe15, Importe16, "& _ 
                "Importe17, Importe18 FROM Caja_DesgloseMoneda WHERE (Fecha = @Fecha) AND (Linea "& _ 
                "= @Linea) AND (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, CType(0,Byte), "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, CType(0,Byte), "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, CType(0,Byte), "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, CType(0,Byte), "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, CType(0,Byte), "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, CType(0,Byte), "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, CType(0,Byte), "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, CType(0,Byte), "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(0,Byte), "Unidades18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, CType(5,Byte), "Importe18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Terminal, Fecha, Linea, Turno, Unidades1, Unidades2, Unidades3, Unidades4"& _ 
                ", Unidades5, Unidades6, Unidades7, Unidades8, Unidades9, Unidades10, Unidades11,"& _ 
                " Unidades12, Unidades13, Unidades14, Unidades15, Unidades16, Unidades17, Unidades"& _ 
                "18, Importe1, Importe2, Importe3, Importe4, Importe5, Importe6, Importe7, Import"& _ 
                "e8, Importe9, Importe10, Importe11, Importe12, Importe13, Importe14, Importe15, "& _ 
                "Importe16, Importe17, Importe18 FROM dbo.Caja_DesgloseMoneda"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsCaja.Caja_DesgloseMonedaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsCaja.Caja_DesgloseMonedaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsCaja.Caja_DesgloseMonedaDataTable = New DsCaja.Caja_DesgloseMonedaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsCaja.Caja_DesgloseMonedaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsCaja) As Integer
            Return Me.Adapter.Update(dataSet, "Caja_DesgloseMoneda")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_Unidades1 As Decimal, ByVal Original_Unidades2 As Decimal, ByVal Original_Unidades3 As Decimal, ByVal Original_Unidades4 As Decimal, ByVal Original_Unidades5 As Decimal, ByVal Original_Unidades6 As Decimal, ByVal Original_Unidades7 As Decimal, ByVal Original_Unidades8 As Decimal, ByVal Original_Unidades9 As Decimal, ByVal Original_Unidades10 As Decimal, ByVal Original_Unidades11 As Decimal, ByVal Original_Unidades12 As Decimal, ByVal Original_Unidades13 As Decimal, ByVal Original_Unidades14 As Decimal, ByVal Original_Unidades15 As Decimal, ByVal Original_Unidades16 As Decimal, ByVal Original_Unidades17 As Decimal, ByVal Original_Unidades18 As Decimal, ByVal Original_Importe1 As Decimal, ByVal Original_Importe2 As Decimal, ByVal Original_Importe3 As Decimal, ByVal Original_Importe4 As Decimal, ByVal Original_Importe5 As Decimal, ByVal Original_Importe6 As Decimal, ByVal Original_Importe7 As Decimal, ByVal Original_Importe8 As Decimal, ByVal Original_Importe9 As Decimal, ByVal Original_Importe10 As Decimal, ByVal Original_Importe11 As Decimal, ByVal Original_Importe12 As Decimal, ByVal Original_Importe13 As Decimal, ByVal Original_Importe14 As Decimal, ByVal Original_Importe15 As Decimal, ByVal Original_Importe16 As Decimal, ByVal Original_Importe17 As Decimal, ByVal Original_Importe18 As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Turno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Unidades1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Unidades2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Unidades3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Unidades4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Unidades5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Unidades6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Unidades7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Unidades8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Unidades9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Unidades10,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Unidades11,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Unidades12,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Unidades13,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Unidades14,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Unidades15,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Unidades16,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Unidades17,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Unidades18,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Importe1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Importe2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Importe3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Importe4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Importe5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Importe6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Importe7,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Importe8,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Importe9,Decimal)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Importe10,Decimal)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Importe11,Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Importe12,Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Importe13,Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Importe14,Decimal)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Importe15,Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Importe16,Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Importe17,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Importe18,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal Unidades1 As Decimal, ByVal Unidades2 As Decimal, ByVal Unidades3 As Decimal, ByVal Unidades4 As Decimal, ByVal Unidades5 As Decimal, ByVal Unidades6 As Decimal, ByVal Unidades7 As Decimal, ByVal Unidades8 As Decimal, ByVal Unidades9 As Decimal, ByVal Unidades10 As Decimal, ByVal Unidades11 As Decimal, ByVal Unidades12 As Decimal, ByVal Unidades13 As Decimal, ByVal Unidades14 As Decimal, ByVal Unidades15 As Decimal, ByVal Unidades16 As Decimal, ByVal Unidades17 As Decimal, ByVal Unidades18 As Decimal, ByVal Importe1 As Decimal, ByVal Importe2 As Decimal, ByVal Importe3 As Decimal, ByVal Importe4 As Decimal, ByVal Importe5 As Decimal, ByVal Importe6 As Decimal, ByVal Importe7 As Decimal, ByVal Importe8 As Decimal, ByVal Importe9 As Decimal, ByVal Importe10 As Decimal, ByVal Importe11 As Decimal, ByVal Importe12 As Decimal, ByVal Importe13 As Decimal, ByVal Importe14 As Decimal, ByVal Importe15 As Decimal, ByVal Importe16 As Decimal, ByVal Importe17 As Decimal, ByVal Importe18 As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Turno,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Unidades1,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Unidades2,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Unidades3,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Unidades4,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Unidades5,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Unidades6,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Unidades7,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Unidades8,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Unidades9,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Unidades10,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Unidades11,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Unidades12,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Unidades13,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Unidades14,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Unidades15,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Unidades16,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Unidades17,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Unidades18,Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Importe1,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Importe2,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Importe3,Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Importe4,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Importe5,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Importe6,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Importe7,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Importe8,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Importe9,Decimal)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Importe10,Decimal)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Importe11,Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Importe12,Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Importe13,Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Importe14,Decimal)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Importe15,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Importe16,Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Importe17,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Importe18,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal Unidades1 As Decimal, ByVal Unidades2 As Decimal, ByVal Unidades3 As Decimal, ByVal Unidades4 As Decimal, ByVal Unidades5 As Decimal, ByVal Unidades6 As Decimal, ByVal Unidades7 As Decimal, ByVal Unidades8 As Decimal, ByVal Unidades9 As Decimal, ByVal Unidades10 As Decimal, ByVal Unidades11 As Decimal, ByVal Unidades12 As Decimal, ByVal Unidades13 As Decimal, ByVal Unidades14 As Decimal, ByVal Unidades15 As Decimal, ByVal Unidades16 As Decimal, ByVal Unidades17 As Decimal, ByVal Unidades18 As Decimal, ByVal Importe1 As Decimal, ByVal Importe2 As Decimal, ByVal Importe3 As Decimal, ByVal Importe4 As Decimal, ByVal Importe5 As Decimal, ByVal Importe6 As Decimal, ByVal Importe7 As Decimal, ByVal Importe8 As Decimal, ByVal Importe9 As Decimal, ByVal Importe10 As Decimal, ByVal Importe11 As Decimal, ByVal Importe12 As Decimal, ByVal Importe13 As Decimal, ByVal Importe14 As Decimal, ByVal Importe15 As Decimal, ByVal Importe16 As Decimal, ByVal Importe17 As Decimal, ByVal Importe18 As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_Unidades1 As Decimal, ByVal Original_Unidades2 As Decimal, ByVal Original_Unidades3 As Decimal, ByVal Original_Unidades4 As Decimal, ByVal Original_Unidades5 As Decimal, ByVal Original_Unidades6 As Decimal, ByVal Original_Unidades7 As Decimal, ByVal Original_Unidades8 As Decimal, ByVal Original_Unidades9 As Decimal, ByVal Original_Unidades10 As Decimal, ByVal Original_Unidades11 As Decimal, ByVal Original_Unidades12 As Decimal, ByVal Original_Unidades13 As Decimal, ByVal Original_Unidades14 As Decimal, ByVal Original_Unidades15 As Decimal, ByVal Original_Unidades16 As Decimal, ByVal Original_Unidades17 As Decimal, ByVal Original_Unidades18 As Decimal, ByVal Original_Importe1 As Decimal, ByVal Original_Importe2 As Decimal, ByVal Original_Importe3 As Decimal, ByVal Original_Importe4 As Decimal, ByVal Original_Importe5 As Decimal, ByVal Original_Importe6 As Decimal, ByVal Original_Importe7 As Decimal, ByVal Original_Importe8 As Decimal, ByVal Original_Importe9 As Decimal, ByVal Original_Importe10 As Decimal, ByVal Original_Importe11 As Decimal, ByVal Original_Importe12 As Decimal, ByVal Original_Importe13 As Decimal, ByVal Original_Importe14 As Decimal, ByVal Original_Importe15 As Decimal, ByVal Original_Importe16 As Decimal, ByVal Original_Importe17 As Decimal, ByVal Original_Importe18 As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Unidades1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Unidades2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Unidades3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Unidades4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Unidades5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Unidades6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Unidades7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Unidades8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Unidades9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Unidades10,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Unidades11,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Unidades12,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Unidades13,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Unidades14,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Unidades15,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Unidades16,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Unidades17,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Unidades18,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Importe1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Importe2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Importe3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Importe4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Importe5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Importe6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Importe7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Importe8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Importe9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Importe10,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Importe11,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Importe12,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Importe13,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Importe14,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Importe15,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Importe16,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Importe17,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Importe18,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Unidades1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Unidades2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Unidades3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Unidades4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Unidades5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Unidades6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Unidades7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Unidades8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Unidades9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Unidades10,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Unidades11,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Unidades12,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Unidades13,Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Unidades14,Decimal)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Unidades15,Decimal)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Unidades16,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Unidades17,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Unidades18,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Importe1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Importe2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Importe3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Importe4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Importe5,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Importe6,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Importe7,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Importe8,Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Importe9,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Importe10,Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Importe11,Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Importe12,Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Importe13,Decimal)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Importe14,Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Importe15,Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Importe16,Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Importe17,Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Importe18,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Turno As Decimal, ByVal Unidades1 As Decimal, ByVal Unidades2 As Decimal, ByVal Unidades3 As Decimal, ByVal Unidades4 As Decimal, ByVal Unidades5 As Decimal, ByVal Unidades6 As Decimal, ByVal Unidades7 As Decimal, ByVal Unidades8 As Decimal, ByVal Unidades9 As Decimal, ByVal Unidades10 As Decimal, ByVal Unidades11 As Decimal, ByVal Unidades12 As Decimal, ByVal Unidades13 As Decimal, ByVal Unidades14 As Decimal, ByVal Unidades15 As Decimal, ByVal Unidades16 As Decimal, ByVal Unidades17 As Decimal, ByVal Unidades18 As Decimal, ByVal Importe1 As Decimal, ByVal Importe2 As Decimal, ByVal Importe3 As Decimal, ByVal Importe4 As Decimal, ByVal Importe5 As Decimal, ByVal Importe6 As Decimal, ByVal Importe7 As Decimal, ByVal Importe8 As Decimal, ByVal Importe9 As Decimal, ByVal Importe10 As Decimal, ByVal Importe11 As Decimal, ByVal Importe12 As Decimal, ByVal Importe13 As Decimal, ByVal Importe14 As Decimal, ByVal Importe15 As Decimal, ByVal Importe16 As Decimal, ByVal Importe17 As Decimal, ByVal Importe18 As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_Unidades1 As Decimal, ByVal Original_Unidades2 As Decimal, ByVal Original_Unidades3 As Decimal, ByVal Original_Unidades4 As Decimal, ByVal Original_Unidades5 As Decimal, ByVal Original_Unidades6 As Decimal, ByVal Original_Unidades7 As Decimal, ByVal Original_Unidades8 As Decimal, ByVal Original_Unidades9 As Decimal, ByVal Original_Unidades10 As Decimal, ByVal Original_Unidades11 As Decimal, ByVal Original_Unidades12 As Decimal, ByVal Original_Unidades13 As Decimal, ByVal Original_Unidades14 As Decimal, ByVal Original_Unidades15 As Decimal, ByVal Original_Unidades16 As Decimal, ByVal Original_Unidades17 As Decimal, ByVal Original_Unidades18 As Decimal, ByVal Original_Importe1 As Decimal, ByVal Original_Importe2 As Decimal, ByVal Original_Importe3 As Decimal, ByVal Original_Importe4 As Decimal, ByVal Original_Importe5 As Decimal, ByVal Original_Importe6 As Decimal, ByVal Original_Importe7 As Decimal, ByVal Original_Importe8 As Decimal, ByVal Original_Importe9 As Decimal, ByVal Original_Importe10 As Decimal, ByVal Original_Importe11 As Decimal, ByVal Original_Importe12 As Decimal, ByVal Original_Importe13 As Decimal, ByVal Original_Importe14 As Decimal, ByVal Original_Importe15 As Decimal, ByVal Original_Importe16 As Decimal, ByVal Original_Importe17 As Decimal, ByVal Original_Importe18 As Decimal) As Integer
            Return Me.Update(Original_Terminal, Original_Fecha, Original_Linea, Turno, Unidades1, Unidades2, Unidades3, Unidades4, Unidades5, Unidades6, Unidades7, Unidades8, Unidades9, Unidades10, Unidades11, Unidades12, Unidades13, Unidades14, Unidades15, Unidades16, Unidades17, Unidades18, Importe1, Importe2, Importe3, Importe4, Importe5, Importe6, Importe7, Importe8, Importe9, Importe10, Importe11, Importe12, Importe13, Importe14, Importe15, Importe16, Importe17, Importe18, Original_Terminal, Original_Fecha, Original_Linea, Original_Turno, Original_Unidades1, Original_Unidades2, Original_Unidades3, Original_Unidades4, Original_Unidades5, Original_Unidades6, Original_Unidades7, Original_Unidades8, Original_Unidades9, Original_Unidades10, Original_Unidades11, Original_Unidades12, Original_Unidades13, Original_Unidades14, Original_Unidades15, Original_Unidades16, Original_Unidades17, Original_Unidades18, Original_Importe1, Original_Importe2, Original_Importe3, Original_Importe4, Original_Importe5, Original_Importe6, Original_Importe7, Original_Importe8, Original_Importe9, Original_Importe10, Original_Importe11, Original_Importe12, Original_Importe13, Original_Importe14, Original_Importe15, Original_Importe16, Original_Importe17, Original_Importe18)
        End Function
    End Class
    
End Namespace
