Option Strict Off
Option Explicit On

Namespace DsAnulacionesAuxiliaresTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Anulaciones_AuxiliaresTableAdapter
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
            tableMapping.DataSetTable = "Anulaciones_Auxiliares"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Turno", "Turno")
            tableMapping.ColumnMappings.Add("Tipo_Anulacion", "Tipo_Anulacion")
            tableMapping.ColumnMappings.Add("Tipo_Comanda", "Tipo_Comanda")
            tableMapping.ColumnMappings.Add("Tipo_Desglose", "Tipo_Desglose")
            tableMapping.ColumnMappings.Add("PLU", "PLU")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Hora_Anulacion", "Hora_Anulacion")
            tableMapping.ColumnMappings.Add("Hora_Linea", "Hora_Linea")
            tableMapping.ColumnMappings.Add("Empleado_Anulacion", "Empleado_Anulacion")
            tableMapping.ColumnMappings.Add("Empleado_Linea", "Empleado_Linea")
            tableMapping.ColumnMappings.Add("Salon", "Salon")
            tableMapping.ColumnMappings.Add("Mesa", "Mesa")
            tableMapping.ColumnMappings.Add("Numero_Ticket_Aparcado", "Numero_Ticket_Aparcado")
            tableMapping.ColumnMappings.Add("Taburete", "Taburete")
            tableMapping.ColumnMappings.Add("Enviada_Imp_Aux", "Enviada_Imp_Aux")
            tableMapping.ColumnMappings.Add("Comprobante_Emitido", "Comprobante_Emitido")
            tableMapping.ColumnMappings.Add("Creada_Handy", "Creada_Handy")
            tableMapping.ColumnMappings.Add("Anulada_Handy", "Anulada_Handy")
            tableMapping.ColumnMappings.Add("VieneDeLaDivision", "VieneDeLaDivision")
            tableMapping.ColumnMappings.Add("VieneDeLaSeparacion", "VieneDeLaSeparacion")
            tableMapping.ColumnMappings.Add("Num_ReferenciaComanda", "Num_ReferenciaComanda")
            tableMapping.ColumnMappings.Add("Num_Documento", "Num_Documento")
            tableMapping.ColumnMappings.Add("Submesa", "Submesa")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("SerieTpv", "SerieTpv")
            tableMapping.ColumnMappings.Add("NumeroDoc", "NumeroDoc")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Anulaciones_Auxiliares] WHERE (([Terminal] = @Original_Terminal) AND"& _ 
                " ([Fecha] = @Original_Fecha) AND ([Linea] = @Original_Linea) AND ([Turno] = @Ori"& _ 
                "ginal_Turno) AND ([Tipo_Anulacion] = @Original_Tipo_Anulacion) AND ([Tipo_Comand"& _ 
                "a] = @Original_Tipo_Comanda) AND ([Tipo_Desglose] = @Original_Tipo_Desglose) AND"& _ 
                " ([PLU] = @Original_PLU) AND ([Descripcion] = @Original_Descripcion) AND ([Unida"& _ 
                "des] = @Original_Unidades) AND ([Importe] = @Original_Importe) AND ([Hora_Anulac"& _ 
                "ion] = @Original_Hora_Anulacion) AND ([Hora_Linea] = @Original_Hora_Linea) AND ("& _ 
                "[Empleado_Anulacion] = @Original_Empleado_Anulacion) AND ([Empleado_Linea] = @Or"& _ 
                "iginal_Empleado_Linea) AND ([Salon] = @Original_Salon) AND ([Mesa] = @Original_M"& _ 
                "esa) AND ([Numero_Ticket_Aparcado] = @Original_Numero_Ticket_Aparcado) AND ([Tab"& _ 
                "urete] = @Original_Taburete) AND ([Enviada_Imp_Aux] = @Original_Enviada_Imp_Aux)"& _ 
                " AND ([Comprobante_Emitido] = @Original_Comprobante_Emitido) AND ([Creada_Handy]"& _ 
                " = @Original_Creada_Handy) AND ([Anulada_Handy] = @Original_Anulada_Handy) AND ("& _ 
                "[VieneDeLaDivision] = @Original_VieneDeLaDivision) AND ([VieneDeLaSeparacion] = "& _ 
                "@Original_VieneDeLaSeparacion) AND ([Num_ReferenciaComanda] = @Original_Num_Refe"& _ 
                "renciaComanda) AND ([Num_Documento] = @Original_Num_Documento) AND ([Submesa] = "& _ 
                "@Original_Submesa) AND ([Total] = @Original_Total) AND ([SerieTpv] = @Original_S"& _ 
                "erieTpv) AND ([NumeroDoc] = @Original_NumeroDoc))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Anulacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Linea", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Salon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ticket_Aparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ticket_Aparcado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Taburete", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Taburete", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviada_Imp_Aux", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviada_Imp_Aux", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Creada_Handy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Creada_Handy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulada_Handy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulada_Handy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VieneDeLaDivision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaDivision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VieneDeLaSeparacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaSeparacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_ReferenciaComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_ReferenciaComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Submesa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Anulaciones_Auxiliares] ([Terminal], [Fecha], [Linea], [Turno], [Tip"& _ 
                "o_Anulacion], [Tipo_Comanda], [Tipo_Desglose], [PLU], [Descripcion], [Unidades],"& _ 
                " [Importe], [Hora_Anulacion], [Hora_Linea], [Empleado_Anulacion], [Empleado_Line"& _ 
                "a], [Salon], [Mesa], [Numero_Ticket_Aparcado], [Taburete], [Enviada_Imp_Aux], [C"& _ 
                "omprobante_Emitido], [Creada_Handy], [Anulada_Handy], [VieneDeLaDivision], [Vien"& _ 
                "eDeLaSeparacion], [Num_ReferenciaComanda], [Num_Documento], [Submesa], [Total], "& _ 
                "[SerieTpv], [NumeroDoc]) VALUES (@Terminal, @Fecha, @Linea, @Turno, @Tipo_Anulac"& _ 
                "ion, @Tipo_Comanda, @Tipo_Desglose, @PLU, @Descripcion, @Unidades, @Importe, @Ho"& _ 
                "ra_Anulacion, @Hora_Linea, @Empleado_Anulacion, @Empleado_Linea, @Salon, @Mesa, "& _ 
                "@Numero_Ticket_Aparcado, @Taburete, @Enviada_Imp_Aux, @Comprobante_Emitido, @Cre"& _ 
                "ada_Handy, @Anulada_Handy, @VieneDeLaDivision, @VieneDeLaSeparacion, @Num_Refere"& _ 
                "nciaComanda, @Num_Documento, @Submesa, @Total, @SerieTpv, @NumeroDoc);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Fecha, Linea, Turno, Tipo_Anula"& _ 
                "cion, Tipo_Comanda, Tipo_Desglose, PLU, Descripcion, Unidades, Importe, Hora_Anu"& _ 
                "lacion, Hora_Linea, Empleado_Anulacion, Empleado_Linea, Salon, Mesa, Numero_Tick"& _ 
                "et_Aparcado, Taburete, Enviada_Imp_Aux, Comprobante_Emitido, Creada_Handy, Anula"& _ 
                "da_Handy, VieneDeLaDivision, VieneDeLaSeparacion, Num_ReferenciaComanda, Num_Doc"& _ 
                "umento, Submesa, Total, SerieTpv, NumeroDoc FROM Anulaciones_Auxiliares WHERE (Fe"& _ 
                "cha = @Fecha) AND (Linea = @Linea) AND (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Anulacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Linea", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Salon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ticket_Aparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ticket_Aparcado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Taburete", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Taburete", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviada_Imp_Aux", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviada_Imp_Aux", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Creada_Handy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Creada_Handy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulada_Handy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulada_Handy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VieneDeLaDivision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaDivision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VieneDeLaSeparacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaSeparacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_ReferenciaComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_ReferenciaComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submesa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Anulaciones_Auxiliares] SET [Terminal] = @Terminal, [Fecha] = @Fecha, [L"& _ 
                "inea] = @Linea, [Turno] = @Turno, [Tipo_Anulacion] = @Tipo_Anulacion, [Tipo_Coma"& _ 
                "nda] = @Tipo_Comanda, [Tipo_Desglose] = @Tipo_Desglose, [PLU] = @PLU, [Descripci"& _ 
                "on] = @Descripcion, [Unidades] = @Unidades, [Importe] = @Importe, [Hora_Anulacio"& _ 
                "n] = @Hora_Anulacion, [Hora_Linea] = @Hora_Linea, [Empleado_Anulacion] = @Emplea"& _ 
                "do_Anulacion, [Empleado_Linea] = @Empleado_Linea, [Salon] = @Salon, [Mesa] = @Me"& _ 
                "sa, [Numero_Ticket_Aparcado] = @Numero_Ticket_Aparcado, [Taburete] = @Taburete, "& _ 
                "[Enviada_Imp_Aux] = @Enviada_Imp_Aux, [Comprobante_Emitido] = @Comprobante_Emiti"& _ 
                "do, [Creada_Handy] = @Creada_Handy, [Anulada_Handy] = @Anulada_Handy, [VieneDeLaD"& _ 
                "ivision] = @VieneDeLaDivision, [VieneDeLaSeparacion] = @VieneDeLaSeparacion, [Nu"& _ 
                "m_ReferenciaComanda] = @Num_ReferenciaComanda, [Num_Documento] = @Num_Documento,"& _ 
                " [Submesa] = @Submesa, [Total] = @Total, [SerieTpv] = @SerieTpv, [NumeroDoc] = @"& _ 
                "NumeroDoc WHERE (([Terminal] = @Original_Terminal) AND ([Fecha] = @Original_Fech"& _ 
                "a) AND ([Linea] = @Original_Linea) AND ([Turno] = @Original_Turno) AND ([Tipo_An"& _ 
                "ulacion] = @Original_Tipo_Anulacion) AND ([Tipo_Comanda] = @Original_Tipo_Comand"& _ 
                "a) AND ([Tipo_Desglose] = @Original_Tipo_Desglose) AND ([PLU] = @Original_PLU) A"& _ 
                "ND ([Descripcion] = @Original_Descripcion) AND ([Unidades] = @Original_Unidades)"& _ 
                " AND ([Importe] = @Original_Importe) AND ([Hora_Anulacion] = @Original_Hora_Anula"& _ 
                "cion) AND ([Hora_Linea] = @Original_Hora_Linea) AND ([Empleado_Anulacion] = @Ori"& _ 
                "ginal_Empleado_Anulacion) AND ([Empleado_Linea] = @Original_Empleado_Linea) AND "& _ 
                "([Salon] = @Original_Salon) AND ([Mesa] = @Original_Mesa) AND ([Numero_Ticket_Ap"& _ 
                "arcado] = @Original_Numero_Ticket_Aparcado) AND ([Taburete] = @Original_Taburete"& _ 
                ") AND ([Enviada_Imp_Aux] = @Original_Enviada_Imp_Aux) AND ([Comprobante_Emitido]"& _ 
                " = @Original_Comprobante_Emitido) AND ([Creada_Handy] = @Original_Creada_Handy) "& _ 
                "AND ([Anulada_Handy] = @Original_Anulada_Handy) AND ([VieneDeLaDivision] = @Orig"& _ 
                "inal_VieneDeLaDivision) AND ([VieneDeLaSeparacion] = @Original_VieneDeLaSeparaci"& _ 
                "on) AND ([Num_ReferenciaComanda] = @Original_Num_ReferenciaComanda) AND ([Num_Do"& _ 
                "cumento] = @Original_Num_Documento) AND ([Submesa] = @Original_Submesa) AND ([To"& _ 
                "tal] = @Original_Total) AND ([SerieTpv] = @Original_SerieTpv) AND ([NumeroDoc] ="& _ 
                " @Original_NumeroDoc));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Fecha, Linea, Turno, Tipo_Anulacio"& _ 
                "n, Tipo_Comanda, Tipo_Desglose, PLU, Descripcion, Unidades, Importe, Hora_Anulac"& _ 
                "ion, Hora_Linea, Empleado_Anulacion, Empleado_Linea, Salon, Mesa, Numero_Ticket_"& _ 
                "Aparcado, Taburete, Enviada_Imp_Aux, Comprobante_Emitido, Creada_Handy, Anulada_"& _ 
                "Handy, VieneDeLaDivision, VieneDeLaSeparacion, Num_ReferenciaComanda, Num_Docume"& _ 
                "nto, Submesa, Total, SerieTpv, NumeroDoc FROM Anulaciones_Auxiliares WHERE (Fech"& _ 
                "a = @Fecha) AND (Linea = @Linea) AND (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Desglose", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Anulacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Linea", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Salon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ticket_Aparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ticket_Aparcado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Taburete", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Taburete", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviada_Imp_Aux", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviada_Imp_Aux", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Creada_Handy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Creada_Handy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anulada_Handy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulada_Handy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VieneDeLaDivision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaDivision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VieneDeLaSeparacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaSeparacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_ReferenciaComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_ReferenciaComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submesa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Desglose", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Desglose", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Anulacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Linea", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Salon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ticket_Aparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Numero_Ticket_Aparcado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Taburete", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Taburete", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviada_Imp_Aux", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviada_Imp_Aux", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comprobante_Emitido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comprobante_Emitido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Creada_Handy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Creada_Handy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anulada_Handy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anulada_Handy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VieneDeLaDivision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaDivision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VieneDeLaSeparacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaSeparacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_ReferenciaComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_ReferenciaComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Submesa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Fecha, Linea, Turno, Tipo_Anulacion, Tipo_Comanda, Tipo_"& _ 
                "Desglose, PLU, Descripcion, Unidades, Importe, Hora_Anulacion, Hora_Linea, Empleado_"& _ 
                "Anulacion, Empleado_Linea, Salon, Mesa, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Numero_Ticket_Aparcado, Taburete, Enviada_Imp_Aux, Comprobante_Emitido, Creada_Ha"& _ 
                "ndy, Anulada_Handy, VieneDeLaDivision, VieneDeLaSeparacion, Num_ReferenciaComanda"& _ 
                ", Num_Documento, Submesa, Total, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SerieTpv, NumeroDoc"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            "& _ 
                "Anulaciones_Auxiliares"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsAnulacionesAuxiliares.Anulaciones_AuxiliaresDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsAnulacionesAuxiliares.Anulaciones_AuxiliaresDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsAnulacionesAuxiliares.Anulaciones_AuxiliaresDataTable = New DsAnulacionesAuxiliares.Anulaciones_AuxiliaresDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsAnulacionesAuxiliares.Anulaciones_AuxiliaresDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsAnulacionesAuxiliares) As Integer
            Return Me.Adapter.Update(dataSet, "Anulaciones_Auxiliares")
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
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Turno As Decimal,  _
                    ByVal Original_Tipo_Anulacion As Decimal,  _
                    ByVal Original_Tipo_Comanda As Decimal,  _
                    ByVal Original_Tipo_Desglose As Decimal,  _
                    ByVal Original_PLU As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Unidades As Decimal,  _
                    ByVal Original_Importe As Decimal,  _
                    ByVal Original_Hora_Anulacion As Date,  _
                    ByVal Original_Hora_Linea As Date,  _
                    ByVal Original_Empleado_Anulacion As Decimal,  _
                    ByVal Original_Empleado_Linea As Decimal,  _
                    ByVal Original_Salon As Decimal,  _
                    ByVal Original_Mesa As Decimal,  _
                    ByVal Original_Numero_Ticket_Aparcado As Decimal,  _
                    ByVal Original_Taburete As Decimal,  _
                    ByVal Original_Enviada_Imp_Aux As Boolean,  _
                    ByVal Original_Comprobante_Emitido As Boolean,  _
                    ByVal Original_Creada_Handy As Boolean,  _
                    ByVal Original_Anulada_Handy As Boolean,  _
                    ByVal Original_VieneDeLaDivision As Boolean,  _
                    ByVal Original_VieneDeLaSeparacion As Boolean,  _
                    ByVal Original_Num_ReferenciaComanda As Decimal,  _
                    ByVal Original_Num_Documento As String,  _
                    ByVal Original_Submesa As Integer,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_SerieTpv As String,  _
                    ByVal Original_NumeroDoc As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Turno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Tipo_Anulacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Tipo_Comanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Tipo_Desglose,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Hora_Anulacion,Date)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Hora_Linea,Date)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Empleado_Anulacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Empleado_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Salon,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Mesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Taburete,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Enviada_Imp_Aux,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Creada_Handy,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Anulada_Handy,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_VieneDeLaDivision,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_VieneDeLaSeparacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Num_ReferenciaComanda,Decimal)
            If (Original_Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Documento")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Num_Documento,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Submesa,Integer)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Total,Decimal)
            If (Original_SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_SerieTpv,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_NumeroDoc,Decimal)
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
        Public Overloads Overridable Function Insert( _
                    ByVal Terminal As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Linea As Decimal,  _
                    ByVal Turno As Decimal,  _
                    ByVal Tipo_Anulacion As Decimal,  _
                    ByVal Tipo_Comanda As Decimal,  _
                    ByVal Tipo_Desglose As Decimal,  _
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Importe As Decimal,  _
                    ByVal Hora_Anulacion As Date,  _
                    ByVal Hora_Linea As Date,  _
                    ByVal Empleado_Anulacion As Decimal,  _
                    ByVal Empleado_Linea As Decimal,  _
                    ByVal Salon As Decimal,  _
                    ByVal Mesa As Decimal,  _
                    ByVal Numero_Ticket_Aparcado As Decimal,  _
                    ByVal Taburete As Decimal,  _
                    ByVal Enviada_Imp_Aux As Boolean,  _
                    ByVal Comprobante_Emitido As Boolean,  _
                    ByVal Creada_Handy As Boolean,  _
                    ByVal Anulada_Handy As Boolean,  _
                    ByVal VieneDeLaDivision As Boolean,  _
                    ByVal VieneDeLaSeparacion As Boolean,  _
                    ByVal Num_ReferenciaComanda As Decimal,  _
                    ByVal Num_Documento As String,  _
                    ByVal Submesa As Integer,  _
                    ByVal Total As Decimal,  _
                    ByVal SerieTpv As String,  _
                    ByVal NumeroDoc As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Turno,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Tipo_Anulacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Tipo_Comanda,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Tipo_Desglose,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Hora_Anulacion,Date)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Hora_Linea,Date)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Empleado_Anulacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Empleado_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Salon,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Mesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Taburete,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Enviada_Imp_Aux,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Creada_Handy,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Anulada_Handy,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(VieneDeLaDivision,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(VieneDeLaSeparacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Num_ReferenciaComanda,Decimal)
            If (Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Documento")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Num_Documento,String)
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Submesa,Integer)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Total,Decimal)
            If (SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SerieTpv,String)
            End If
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(NumeroDoc,Decimal)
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
        Public Overloads Overridable Function Update( _
                    ByVal Terminal As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Linea As Decimal,  _
                    ByVal Turno As Decimal,  _
                    ByVal Tipo_Anulacion As Decimal,  _
                    ByVal Tipo_Comanda As Decimal,  _
                    ByVal Tipo_Desglose As Decimal,  _
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Importe As Decimal,  _
                    ByVal Hora_Anulacion As Date,  _
                    ByVal Hora_Linea As Date,  _
                    ByVal Empleado_Anulacion As Decimal,  _
                    ByVal Empleado_Linea As Decimal,  _
                    ByVal Salon As Decimal,  _
                    ByVal Mesa As Decimal,  _
                    ByVal Numero_Ticket_Aparcado As Decimal,  _
                    ByVal Taburete As Decimal,  _
                    ByVal Enviada_Imp_Aux As Boolean,  _
                    ByVal Comprobante_Emitido As Boolean,  _
                    ByVal Creada_Handy As Boolean,  _
                    ByVal Anulada_Handy As Boolean,  _
                    ByVal VieneDeLaDivision As Boolean,  _
                    ByVal VieneDeLaSeparacion As Boolean,  _
                    ByVal Num_ReferenciaComanda As Decimal,  _
                    ByVal Num_Documento As String,  _
                    ByVal Submesa As Integer,  _
                    ByVal Total As Decimal,  _
                    ByVal SerieTpv As String,  _
                    ByVal NumeroDoc As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Turno As Decimal,  _
                    ByVal Original_Tipo_Anulacion As Decimal,  _
                    ByVal Original_Tipo_Comanda As Decimal,  _
                    ByVal Original_Tipo_Desglose As Decimal,  _
                    ByVal Original_PLU As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Unidades As Decimal,  _
                    ByVal Original_Importe As Decimal,  _
                    ByVal Original_Hora_Anulacion As Date,  _
                    ByVal Original_Hora_Linea As Date,  _
                    ByVal Original_Empleado_Anulacion As Decimal,  _
                    ByVal Original_Empleado_Linea As Decimal,  _
                    ByVal Original_Salon As Decimal,  _
                    ByVal Original_Mesa As Decimal,  _
                    ByVal Original_Numero_Ticket_Aparcado As Decimal,  _
                    ByVal Original_Taburete As Decimal,  _
                    ByVal Original_Enviada_Imp_Aux As Boolean,  _
                    ByVal Original_Comprobante_Emitido As Boolean,  _
                    ByVal Original_Creada_Handy As Boolean,  _
                    ByVal Original_Anulada_Handy As Boolean,  _
                    ByVal Original_VieneDeLaDivision As Boolean,  _
                    ByVal Original_VieneDeLaSeparacion As Boolean,  _
                    ByVal Original_Num_ReferenciaComanda As Decimal,  _
                    ByVal Original_Num_Documento As String,  _
                    ByVal Original_Submesa As Integer,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_SerieTpv As String,  _
                    ByVal Original_NumeroDoc As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Tipo_Anulacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Tipo_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Tipo_Desglose,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Hora_Anulacion,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Hora_Linea,Date)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Empleado_Anulacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Empleado_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Salon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Mesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Taburete,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Enviada_Imp_Aux,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Creada_Handy,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Anulada_Handy,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(VieneDeLaDivision,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(VieneDeLaSeparacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Num_ReferenciaComanda,Decimal)
            If (Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Num_Documento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Submesa,Integer)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Total,Decimal)
            If (SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(SerieTpv,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(NumeroDoc,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Tipo_Anulacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Tipo_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Tipo_Desglose,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Hora_Anulacion,Date)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Hora_Linea,Date)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Empleado_Anulacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Empleado_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Salon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Mesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Taburete,Decimal)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Enviada_Imp_Aux,Boolean)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Creada_Handy,Boolean)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Anulada_Handy,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_VieneDeLaDivision,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_VieneDeLaSeparacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Num_ReferenciaComanda,Decimal)
            If (Original_Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Num_Documento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Submesa,Integer)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Total,Decimal)
            If (Original_SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_SerieTpv,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_NumeroDoc,Decimal)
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
        Public Overloads Overridable Function Update( _
                    ByVal Turno As Decimal,  _
                    ByVal Tipo_Anulacion As Decimal,  _
                    ByVal Tipo_Comanda As Decimal,  _
                    ByVal Tipo_Desglose As Decimal,  _
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Importe As Decimal,  _
                    ByVal Hora_Anulacion As Date,  _
                    ByVal Hora_Linea As Date,  _
                    ByVal Empleado_Anulacion As Decimal,  _
                    ByVal Empleado_Linea As Decimal,  _
                    ByVal Salon As Decimal,  _
                    ByVal Mesa As Decimal,  _
                    ByVal Numero_Ticket_Aparcado As Decimal,  _
                    ByVal Taburete As Decimal,  _
                    ByVal Enviada_Imp_Aux As Boolean,  _
                    ByVal Comprobante_Emitido As Boolean,  _
                    ByVal Creada_Handy As Boolean,  _
                    ByVal Anulada_Handy As Boolean,  _
                    ByVal VieneDeLaDivision As Boolean,  _
                    ByVal VieneDeLaSeparacion As Boolean,  _
                    ByVal Num_ReferenciaComanda As Decimal,  _
                    ByVal Num_Documento As String,  _
                    ByVal Submesa As Integer,  _
                    ByVal Total As Decimal,  _
                    ByVal SerieTpv As String,  _
                    ByVal NumeroDoc As Decimal,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Turno As Decimal,  _
                    ByVal Original_Tipo_Anulacion As Decimal,  _
                    ByVal Original_Tipo_Comanda As Decimal,  _
                    ByVal Original_Tipo_Desglose As Decimal,  _
                    ByVal Original_PLU As Decimal,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Unidades As Decimal,  _
                    ByVal Original_Importe As Decimal,  _
                    ByVal Original_Hora_Anulacion As Date,  _
                    ByVal Original_Hora_Linea As Date,  _
                    ByVal Original_Empleado_Anulacion As Decimal,  _
                    ByVal Original_Empleado_Linea As Decimal,  _
                    ByVal Original_Salon As Decimal,  _
                    ByVal Original_Mesa As Decimal,  _
                    ByVal Original_Numero_Ticket_Aparcado As Decimal,  _
                    ByVal Original_Taburete As Decimal,  _
                    ByVal Original_Enviada_Imp_Aux As Boolean,  _
                    ByVal Original_Comprobante_Emitido As Boolean,  _
                    ByVal Original_Creada_Handy As Boolean,  _
                    ByVal Original_Anulada_Handy As Boolean,  _
                    ByVal Original_VieneDeLaDivision As Boolean,  _
                    ByVal Original_VieneDeLaSeparacion As Boolean,  _
                    ByVal Original_Num_ReferenciaComanda As Decimal,  _
                    ByVal Original_Num_Documento As String,  _
                    ByVal Original_Submesa As Integer,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_SerieTpv As String,  _
                    ByVal Original_NumeroDoc As Decimal) As Integer
            Return Me.Update(Original_Terminal, Original_Fecha, Original_Linea, Turno, Tipo_Anulacion, Tipo_Comanda, Tipo_Desglose, PLU, Descripcion, Unidades, Importe, Hora_Anulacion, Hora_Linea, Empleado_Anulacion, Empleado_Linea, Salon, Mesa, Numero_Ticket_Aparcado, Taburete, Enviada_Imp_Aux, Comprobante_Emitido, Creada_Handy, Anulada_Handy, VieneDeLaDivision, VieneDeLaSeparacion, Num_ReferenciaComanda, Num_Documento, Submesa, Total, SerieTpv, NumeroDoc, Original_Terminal, Original_Fecha, Original_Linea, Original_Turno, Original_Tipo_Anulacion, Original_Tipo_Comanda, Original_Tipo_Desglose, Original_PLU, Original_Descripcion, Original_Unidades, Original_Importe, Original_Hora_Anulacion, Original_Hora_Linea, Original_Empleado_Anulacion, Original_Empleado_Linea, Original_Salon, Original_Mesa, Original_Numero_Ticket_Aparcado, Original_Taburete, Original_Enviada_Imp_Aux, Original_Comprobante_Emitido, Original_Creada_Handy, Original_Anulada_Handy, Original_VieneDeLaDivision, Original_VieneDeLaSeparacion, Original_Num_ReferenciaComanda, Original_Num_Documento, Original_Submesa, Original_Total, Original_SerieTpv, Original_NumeroDoc)
        End Function
    End Class
    
End Namespace
