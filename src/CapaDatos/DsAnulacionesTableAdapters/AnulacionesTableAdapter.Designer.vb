Namespace DsAnulacionesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AnulacionesTableAdapter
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
            tableMapping.DataSetTable = "Anulaciones"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Turno", "Turno")
            tableMapping.ColumnMappings.Add("Tipo_Anulacion", "Tipo_Anulacion")
            tableMapping.ColumnMappings.Add("Tipo_Comanda", "Tipo_Comanda")
            tableMapping.ColumnMappings.Add("PLU", "PLU")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Suplemento", "Suplemento")
            tableMapping.ColumnMappings.Add("Dto1_Importe", "Dto1_Importe")
            tableMapping.ColumnMappings.Add("Total_Linea", "Total_Linea")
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
            tableMapping.ColumnMappings.Add("Motivo", "Motivo")
            tableMapping.ColumnMappings.Add("VieneDeLaDivision", "VieneDeLaDivision")
            tableMapping.ColumnMappings.Add("VieneDeLaSeparacion", "VieneDeLaSeparacion")
            tableMapping.ColumnMappings.Add("Num_ReferenciaComanda", "Num_ReferenciaComanda")
            tableMapping.ColumnMappings.Add("Num_Documento", "Num_Documento")
            tableMapping.ColumnMappings.Add("Submesa", "Submesa")
            tableMapping.ColumnMappings.Add("Iva_Incluido", "Iva_Incluido")
            tableMapping.ColumnMappings.Add("Porcentaje_Iva", "Porcentaje_Iva")
            tableMapping.ColumnMappings.Add("SerieTpv", "SerieTpv")
            tableMapping.ColumnMappings.Add("NumeroDoc", "NumeroDoc")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Anulaciones] WHERE (([Terminal] = @Original_Terminal) AND ([Fecha] "& _ 
                "= @Original_Fecha) AND ([Linea] = @Original_Linea) AND ([Turno] = @Original_Turn"& _ 
                "o) AND ([Tipo_Anulacion] = @Original_Tipo_Anulacion) AND ([Tipo_Comanda] = @Orig"& _ 
                "inal_Tipo_Comanda) AND ([PLU] = @Original_PLU) AND ([Descripcion] = @Original_De"& _ 
                "scripcion) AND ([Unidades] = @Original_Unidades) AND ([Precio] = @Original_Preci"& _ 
                "o) AND ([Suplemento] = @Original_Suplemento) AND ([Dto1_Importe] = @Original_Dto"& _ 
                "1_Importe) AND ([Total_Linea] = @Original_Total_Linea) AND ([Hora_Anulacion] = @"& _ 
                "Original_Hora_Anulacion) AND ([Hora_Linea] = @Original_Hora_Linea) AND ([Emplead"& _ 
                "o_Anulacion] = @Original_Empleado_Anulacion) AND ([Empleado_Linea] = @Original_E"& _ 
                "mpleado_Linea) AND ([Salon] = @Original_Salon) AND ([Mesa] = @Original_Mesa) AND "& _ 
                "([Numero_Ticket_Aparcado] = @Original_Numero_Ticket_Aparcado) AND ([Taburete] = "& _ 
                "@Original_Taburete) AND ([Enviada_Imp_Aux] = @Original_Enviada_Imp_Aux) AND ([Co"& _ 
                "mprobante_Emitido] = @Original_Comprobante_Emitido) AND ([Creada_Handy] = @Origin"& _ 
                "al_Creada_Handy) AND ([Anulada_Handy] = @Original_Anulada_Handy) AND ([Motivo] ="& _ 
                " @Original_Motivo) AND ([VieneDeLaDivision] = @Original_VieneDeLaDivision) AND (["& _ 
                "VieneDeLaSeparacion] = @Original_VieneDeLaSeparacion) AND ([Num_ReferenciaComanda"& _ 
                "] = @Original_Num_ReferenciaComanda) AND ([Num_Documento] = @Original_Num_Docume"& _ 
                "nto) AND ([Submesa] = @Original_Submesa) AND ([Iva_Incluido] = @Original_Iva_Inc"& _ 
                "luido) AND ([Porcentaje_Iva] = @Original_Porcentaje_Iva) AND ([SerieTpv] = @Orig"& _ 
                "inal_SerieTpv) AND ([NumeroDoc] = @Original_NumeroDoc))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto1_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VieneDeLaDivision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaDivision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VieneDeLaSeparacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaSeparacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_ReferenciaComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_ReferenciaComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Submesa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcentaje_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Porcentaje_Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Anulaciones] ([Terminal], [Fecha], [Linea], [Turno], [Tipo_Anulacion"& _ 
                "], [Tipo_Comanda], [PLU], [Descripcion], [Unidades], [Precio], [Suplemento], [Dt"& _ 
                "o1_Importe], [Total_Linea], [Hora_Anulacion], [Hora_Linea], [Empleado_Anulacion]"& _ 
                ", [Empleado_Linea], [Salon], [Mesa], [Numero_Ticket_Aparcado], [Taburete], [Envi"& _ 
                "ada_Imp_Aux], [Comprobante_Emitido], [Creada_Handy], [Anulada_Handy], [Motivo], ["& _ 
                "VieneDeLaDivision], [VieneDeLaSeparacion], [Num_ReferenciaComanda], [Num_Documen"& _ 
                "to], [Submesa], [Iva_Incluido], [Porcentaje_Iva], [SerieTpv], [NumeroDoc]) VALUE"& _ 
                "S (@Terminal, @Fecha, @Linea, @Turno, @Tipo_Anulacion, @Tipo_Comanda, @PLU, @Des"& _ 
                "cripcion, @Unidades, @Precio, @Suplemento, @Dto1_Importe, @Total_Linea, @Hora_An"& _ 
                "ulacion, @Hora_Linea, @Empleado_Anulacion, @Empleado_Linea, @Salon, @Mesa, @Nume"& _ 
                "ro_Ticket_Aparcado, @Taburete, @Enviada_Imp_Aux, @Comprobante_Emitido, @Creada_H"& _ 
                "andy, @Anulada_Handy, @Motivo, @VieneDeLaDivision, @VieneDeLaSeparacion, @Num_Re"& _ 
                "ferenciaComanda, @Num_Documento, @Submesa, @Iva_Incluido, @Porcentaje_Iva, @Seri"& _ 
                "eTpv, @NumeroDoc);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Fecha, Linea, T"& _ 
                "urno, Tipo_Anulacion, Tipo_Comanda, PLU, Descripcion, Unidades, Precio, Suplemen"& _ 
                "to, Dto1_Importe, Total_Linea, Hora_Anulacion, Hora_Linea, Empleado_Anulacion, E"& _ 
                "mpleado_Linea, Salon, Mesa, Numero_Ticket_Aparcado, Taburete, Enviada_Imp_Aux, C"& _ 
                "omprobante_Emitido, Creada_Handy, Anulada_Handy, Motivo, VieneDeLaDivision, Vien"& _ 
                "eDeLaSeparacion, Num_ReferenciaComanda, Num_Documento, Submesa, Iva_Incluido, Po"& _ 
                "rcentaje_Iva, SerieTpv, NumeroDoc FROM Anulaciones WHERE (Fecha = @Fecha) AND (Li"& _ 
                "nea = @Linea) AND (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto1_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VieneDeLaDivision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaDivision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VieneDeLaSeparacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaSeparacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_ReferenciaComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_ReferenciaComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submesa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcentaje_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Porcentaje_Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Anulaciones] SET [Terminal] = @Terminal, [Fecha] = @Fecha, [Linea] = @Lin"& _ 
                "ea, [Turno] = @Turno, [Tipo_Anulacion] = @Tipo_Anulacion, [Tipo_Comanda] = @Tipo"& _ 
                "_Comanda, [PLU] = @PLU, [Descripcion] = @Descripcion, [Unidades] = @Unidades, [P"& _ 
                "recio] = @Precio, [Suplemento] = @Suplemento, [Dto1_Importe] = @Dto1_Importe, [To"& _ 
                "tal_Linea] = @Total_Linea, [Hora_Anulacion] = @Hora_Anulacion, [Hora_Linea] = @H"& _ 
                "ora_Linea, [Empleado_Anulacion] = @Empleado_Anulacion, [Empleado_Linea] = @Emplea"& _ 
                "do_Linea, [Salon] = @Salon, [Mesa] = @Mesa, [Numero_Ticket_Aparcado] = @Numero_Ti"& _ 
                "cket_Aparcado, [Taburete] = @Taburete, [Enviada_Imp_Aux] = @Enviada_Imp_Aux, [Co"& _ 
                "mprobante_Emitido] = @Comprobante_Emitido, [Creada_Handy] = @Creada_Handy, [Anula"& _ 
                "da_Handy] = @Anulada_Handy, [Motivo] = @Motivo, [VieneDeLaDivision] = @VieneDeLaD"& _ 
                "ivision, [VieneDeLaSeparacion] = @VieneDeLaSeparacion, [Num_ReferenciaComanda] = "& _ 
                "@Num_ReferenciaComanda, [Num_Documento] = @Num_Documento, [Submesa] = @Submesa, "& _ 
                "[Iva_Incluido] = @Iva_Incluido, [Porcentaje_Iva] = @Porcentaje_Iva, [SerieTpv] = "& _ 
                "@SerieTpv, [NumeroDoc] = @NumeroDoc WHERE (([Terminal] = @Original_Terminal) AND "& _ 
                "([Fecha] = @Original_Fecha) AND ([Linea] = @Original_Linea) AND ([Turno] = @Orig"& _ 
                "inal_Turno) AND ([Tipo_Anulacion] = @Original_Tipo_Anulacion) AND ([Tipo_Comanda"& _ 
                "] = @Original_Tipo_Comanda) AND ([PLU] = @Original_PLU) AND ([Descripcion] = @Or"& _ 
                "iginal_Descripcion) AND ([Unidades] = @Original_Unidades) AND ([Precio] = @Origi"& _ 
                "nal_Precio) AND ([Suplemento] = @Original_Suplemento) AND ([Dto1_Importe] = @Orig"& _ 
                "inal_Dto1_Importe) AND ([Total_Linea] = @Original_Total_Linea) AND ([Hora_Anulac"& _ 
                "ion] = @Original_Hora_Anulacion) AND ([Hora_Linea] = @Original_Hora_Linea) AND (["& _ 
                "Empleado_Anulacion] = @Original_Empleado_Anulacion) AND ([Empleado_Linea] = @Ori"& _ 
                "ginal_Empleado_Linea) AND ([Salon] = @Original_Salon) AND ([Mesa] = @Original_Me"& _ 
                "sa) AND ([Numero_Ticket_Aparcado] = @Original_Numero_Ticket_Aparcado) AND ([Tabur"& _ 
                "ete] = @Original_Taburete) AND ([Enviada_Imp_Aux] = @Original_Enviada_Imp_Aux) A"& _ 
                "ND ([Comprobante_Emitido] = @Original_Comprobante_Emitido) AND ([Creada_Handy] = "& _ 
                "@Original_Creada_Handy) AND ([Anulada_Handy] = @Original_Anulada_Handy) AND ([Mot"& _ 
                "ivo] = @Original_Motivo) AND ([VieneDeLaDivision] = @Original_VieneDeLaDivision) "& _ 
                "AND ([VieneDeLaSeparacion] = @Original_VieneDeLaSeparacion) AND ([Num_Referencia"& _ 
                "Comanda] = @Original_Num_ReferenciaComanda) AND ([Num_Documento] = @Original_Num"& _ 
                "_Documento) AND ([Submesa] = @Original_Submesa) AND ([Iva_Incluido] = @Original_"& _ 
                "Iva_Incluido) AND ([Porcentaje_Iva] = @Original_Porcentaje_Iva) AND ([SerieTpv] "& _ 
                "= @Original_SerieTpv) AND ([NumeroDoc] = @Original_NumeroDoc));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT T"& _ 
                "erminal, Fecha, Linea, Turno, Tipo_Anulacion, Tipo_Comanda, PLU, Descripcion, Un"& _ 
                "idades, Precio, Suplemento, Dto1_Importe, Total_Linea, Hora_Anulacion, Hora_Line"& _ 
                "a, Empleado_Anulacion, Empleado_Linea, Salon, Mesa, Numero_Ticket_Aparcado, Tabu"& _ 
                "rete, Enviada_Imp_Aux, Comprobante_Emitido, Creada_Handy, Anulada_Handy, Motivo,"& _ 
                " VieneDeLaDivision, VieneDeLaSeparacion, Num_ReferenciaComanda, Num_Documento, Su"& _ 
                "bmesa, Iva_Incluido, Porcentaje_Iva, SerieTpv, NumeroDoc FROM Anulaciones WHERE ("& _ 
                "Fecha = @Fecha) AND (Linea = @Linea) AND (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Anulacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto1_Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VieneDeLaDivision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaDivision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VieneDeLaSeparacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaSeparacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_ReferenciaComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_ReferenciaComanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Submesa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcentaje_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Porcentaje_Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Turno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Anulacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Anulacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Comanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "PLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Dto1_Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VieneDeLaDivision", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaDivision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VieneDeLaSeparacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VieneDeLaSeparacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_ReferenciaComanda", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_ReferenciaComanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Documento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Documento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Submesa", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Submesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Incluido", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcentaje_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Porcentaje_Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SerieTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SerieTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroDoc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "NumeroDoc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Terminal, Fecha, Linea, Turno, Tipo_Anulacion, Tipo_Comanda, P"& _ 
                "LU, Descripcion, Unidades, Precio, Suplemento, Dto1_Importe, Total_Linea, Hora_A"& _ 
                "nulacion, Hora_Linea, Empleado_Anulacion, Empleado_Linea, Salon, Mesa, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "      Numero_Ticket_Aparcado, Taburete, Enviada_Imp_Aux, Comprobante_Emitido, C"& _ 
                "reada_Handy, Anulada_Handy, Motivo, VieneDeLaDivision, VieneDeLaSeparacion, Num_R"& _ 
                "eferenciaComanda, Num_Documento, Submesa, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "      Iva_Incluido, Porcentaje_Iva, SerieTpv, NumeroDoc"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "            Anulaciones"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsAnulaciones.AnulacionesDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsAnulaciones.AnulacionesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsAnulaciones.AnulacionesDataTable = New DsAnulaciones.AnulacionesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsAnulaciones.AnulacionesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsAnulaciones) As Integer
            Return Me.Adapter.Update(dataSet, "Anulaciones")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_Tipo_Anulacion As Decimal, ByVal Original_Tipo_Comanda As Decimal, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Suplemento As Decimal, ByVal Original_Dto1_Importe As Decimal, ByVal Original_Total_Linea As Decimal, ByVal Original_Hora_Anulacion As Date, ByVal Original_Hora_Linea As Date, ByVal Original_Empleado_Anulacion As Decimal, ByVal Original_Empleado_Linea As Decimal, ByVal Original_Salon As Decimal, ByVal Original_Mesa As Decimal, ByVal Original_Numero_Ticket_Aparcado As Decimal, ByVal Original_Taburete As Decimal, ByVal Original_Enviada_Imp_Aux As Boolean, ByVal Original_Comprobante_Emitido As Boolean, ByVal Original_Creada_Handy As Boolean, ByVal Original_Anulada_Handy As Boolean, ByVal Original_Motivo As String, ByVal Original_VieneDeLaDivision As Boolean, ByVal Original_VieneDeLaSeparacion As Boolean, ByVal Original_Num_ReferenciaComanda As Decimal, ByVal Original_Num_Documento As String, ByVal Original_Submesa As Integer, ByVal Original_Iva_Incluido As Boolean, ByVal Original_Porcentaje_Iva As Decimal, ByVal Original_SerieTpv As String, ByVal Original_NumeroDoc As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Turno,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Tipo_Anulacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Tipo_Comanda,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Suplemento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Dto1_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Total_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Hora_Anulacion,Date)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Hora_Linea,Date)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Empleado_Anulacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Empleado_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Salon,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Mesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Taburete,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Enviada_Imp_Aux,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Creada_Handy,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Anulada_Handy,Boolean)
            If (Original_Motivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Motivo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_VieneDeLaDivision,Boolean)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_VieneDeLaSeparacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Num_ReferenciaComanda,Decimal)
            If (Original_Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Documento")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Num_Documento,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Submesa,Integer)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Iva_Incluido,Boolean)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Porcentaje_Iva,Decimal)
            If (Original_SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv")
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_SerieTpv,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_NumeroDoc,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal Tipo_Anulacion As Decimal, ByVal Tipo_Comanda As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Suplemento As Decimal, ByVal Dto1_Importe As Decimal, ByVal Total_Linea As Decimal, ByVal Hora_Anulacion As Date, ByVal Hora_Linea As Date, ByVal Empleado_Anulacion As Decimal, ByVal Empleado_Linea As Decimal, ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal Numero_Ticket_Aparcado As Decimal, ByVal Taburete As Decimal, ByVal Enviada_Imp_Aux As Boolean, ByVal Comprobante_Emitido As Boolean, ByVal Creada_Handy As Boolean, ByVal Anulada_Handy As Boolean, ByVal Motivo As String, ByVal VieneDeLaDivision As Boolean, ByVal VieneDeLaSeparacion As Boolean, ByVal Num_ReferenciaComanda As Decimal, ByVal Num_Documento As String, ByVal Submesa As Integer, ByVal Iva_Incluido As Boolean, ByVal Porcentaje_Iva As Decimal, ByVal SerieTpv As String, ByVal NumeroDoc As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Turno,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Tipo_Anulacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Tipo_Comanda,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Unidades,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Suplemento,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Dto1_Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Total_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Hora_Anulacion,Date)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Hora_Linea,Date)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Empleado_Anulacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Empleado_Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Salon,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Mesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Taburete,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Enviada_Imp_Aux,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Creada_Handy,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Anulada_Handy,Boolean)
            If (Motivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Motivo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(VieneDeLaDivision,Boolean)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(VieneDeLaSeparacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Num_ReferenciaComanda,Decimal)
            If (Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Documento")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Num_Documento,String)
            End If
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Submesa,Integer)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Iva_Incluido,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Porcentaje_Iva,Decimal)
            If (SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv")
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(SerieTpv,String)
            End If
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(NumeroDoc,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal Tipo_Anulacion As Decimal, ByVal Tipo_Comanda As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Suplemento As Decimal, ByVal Dto1_Importe As Decimal, ByVal Total_Linea As Decimal, ByVal Hora_Anulacion As Date, ByVal Hora_Linea As Date, ByVal Empleado_Anulacion As Decimal, ByVal Empleado_Linea As Decimal, ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal Numero_Ticket_Aparcado As Decimal, ByVal Taburete As Decimal, ByVal Enviada_Imp_Aux As Boolean, ByVal Comprobante_Emitido As Boolean, ByVal Creada_Handy As Boolean, ByVal Anulada_Handy As Boolean, ByVal Motivo As String, ByVal VieneDeLaDivision As Boolean, ByVal VieneDeLaSeparacion As Boolean, ByVal Num_ReferenciaComanda As Decimal, ByVal Num_Documento As String, ByVal Submesa As Integer, ByVal Iva_Incluido As Boolean, ByVal Porcentaje_Iva As Decimal, ByVal SerieTpv As String, ByVal NumeroDoc As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_Tipo_Anulacion As Decimal, ByVal Original_Tipo_Comanda As Decimal, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Suplemento As Decimal, ByVal Original_Dto1_Importe As Decimal, ByVal Original_Total_Linea As Decimal, ByVal Original_Hora_Anulacion As Date, ByVal Original_Hora_Linea As Date, ByVal Original_Empleado_Anulacion As Decimal, ByVal Original_Empleado_Linea As Decimal, ByVal Original_Salon As Decimal, ByVal Original_Mesa As Decimal, ByVal Original_Numero_Ticket_Aparcado As Decimal, ByVal Original_Taburete As Decimal, ByVal Original_Enviada_Imp_Aux As Boolean, ByVal Original_Comprobante_Emitido As Boolean, ByVal Original_Creada_Handy As Boolean, ByVal Original_Anulada_Handy As Boolean, ByVal Original_Motivo As String, ByVal Original_VieneDeLaDivision As Boolean, ByVal Original_VieneDeLaSeparacion As Boolean, ByVal Original_Num_ReferenciaComanda As Decimal, ByVal Original_Num_Documento As String, ByVal Original_Submesa As Integer, ByVal Original_Iva_Incluido As Boolean, ByVal Original_Porcentaje_Iva As Decimal, ByVal Original_SerieTpv As String, ByVal Original_NumeroDoc As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Tipo_Anulacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Tipo_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(PLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Suplemento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Dto1_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Total_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Hora_Anulacion,Date)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Hora_Linea,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Empleado_Anulacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Empleado_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Salon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Mesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Taburete,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Enviada_Imp_Aux,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Creada_Handy,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Anulada_Handy,Boolean)
            If (Motivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Motivo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(VieneDeLaDivision,Boolean)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(VieneDeLaSeparacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Num_ReferenciaComanda,Decimal)
            If (Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Num_Documento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Submesa,Integer)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Iva_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Porcentaje_Iva,Decimal)
            If (SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SerieTpv")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(SerieTpv,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(NumeroDoc,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Turno,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Tipo_Anulacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Tipo_Comanda,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_PLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Unidades,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Suplemento,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Dto1_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Total_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Hora_Anulacion,Date)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Hora_Linea,Date)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Empleado_Anulacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Empleado_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Salon,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Mesa,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Numero_Ticket_Aparcado,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Taburete,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Enviada_Imp_Aux,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Comprobante_Emitido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Creada_Handy,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Anulada_Handy,Boolean)
            If (Original_Motivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Motivo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_VieneDeLaDivision,Boolean)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_VieneDeLaSeparacion,Boolean)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Num_ReferenciaComanda,Decimal)
            If (Original_Num_Documento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Documento")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Num_Documento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Submesa,Integer)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Iva_Incluido,Boolean)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Porcentaje_Iva,Decimal)
            If (Original_SerieTpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SerieTpv")
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_SerieTpv,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_NumeroDoc,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Turno As Decimal, ByVal Tipo_Anulacion As Decimal, ByVal Tipo_Comanda As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Suplemento As Decimal, ByVal Dto1_Importe As Decimal, ByVal Total_Linea As Decimal, ByVal Hora_Anulacion As Date, ByVal Hora_Linea As Date, ByVal Empleado_Anulacion As Decimal, ByVal Empleado_Linea As Decimal, ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal Numero_Ticket_Aparcado As Decimal, ByVal Taburete As Decimal, ByVal Enviada_Imp_Aux As Boolean, ByVal Comprobante_Emitido As Boolean, ByVal Creada_Handy As Boolean, ByVal Anulada_Handy As Boolean, ByVal Motivo As String, ByVal VieneDeLaDivision As Boolean, ByVal VieneDeLaSeparacion As Boolean, ByVal Num_ReferenciaComanda As Decimal, ByVal Num_Documento As String, ByVal Submesa As Integer, ByVal Iva_Incluido As Boolean, ByVal Porcentaje_Iva As Decimal, ByVal SerieTpv As String, ByVal NumeroDoc As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Turno As Decimal, ByVal Original_Tipo_Anulacion As Decimal, ByVal Original_Tipo_Comanda As Decimal, ByVal Original_PLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Unidades As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Suplemento As Decimal, ByVal Original_Dto1_Importe As Decimal, ByVal Original_Total_Linea As Decimal, ByVal Original_Hora_Anulacion As Date, ByVal Original_Hora_Linea As Date, ByVal Original_Empleado_Anulacion As Decimal, ByVal Original_Empleado_Linea As Decimal, ByVal Original_Salon As Decimal, ByVal Original_Mesa As Decimal, ByVal Original_Numero_Ticket_Aparcado As Decimal, ByVal Original_Taburete As Decimal, ByVal Original_Enviada_Imp_Aux As Boolean, ByVal Original_Comprobante_Emitido As Boolean, ByVal Original_Creada_Handy As Boolean, ByVal Original_Anulada_Handy As Boolean, ByVal Original_Motivo As String, ByVal Original_VieneDeLaDivision As Boolean, ByVal Original_VieneDeLaSeparacion As Boolean, ByVal Original_Num_ReferenciaComanda As Decimal, ByVal Original_Num_Documento As String, ByVal Original_Submesa As Integer, ByVal Original_Iva_Incluido As Boolean, ByVal Original_Porcentaje_Iva As Decimal, ByVal Original_SerieTpv As String, ByVal Original_NumeroDoc As Decimal) As Integer
            Return Me.Update(Original_Terminal, Original_Fecha, Original_Linea, Turno, Tipo_Anulacion, Tipo_Comanda, PLU, Descripcion, Unidades, Precio, Suplemento, Dto1_Importe, Total_Linea, Hora_Anulacion, Hora_Linea, Empleado_Anulacion, Empleado_Linea, Salon, Mesa, Numero_Ticket_Aparcado, Taburete, Enviada_Imp_Aux, Comprobante_Emitido, Creada_Handy, Anulada_Handy, Motivo, VieneDeLaDivision, VieneDeLaSeparacion, Num_ReferenciaComanda, Num_Documento, Submesa, Iva_Incluido, Porcentaje_Iva, SerieTpv, NumeroDoc, Original_Terminal, Original_Fecha, Original_Linea, Original_Turno, Original_Tipo_Anulacion, Original_Tipo_Comanda, Original_PLU, Original_Descripcion, Original_Unidades, Original_Precio, Original_Suplemento, Original_Dto1_Importe, Original_Total_Linea, Original_Hora_Anulacion, Original_Hora_Linea, Original_Empleado_Anulacion, Original_Empleado_Linea, Original_Salon, Original_Mesa, Original_Numero_Ticket_Aparcado, Original_Taburete, Original_Enviada_Imp_Aux, Original_Comprobante_Emitido, Original_Creada_Handy, Original_Anulada_Handy, Original_Motivo, Original_VieneDeLaDivision, Original_VieneDeLaSeparacion, Original_Num_ReferenciaComanda, Original_Num_Documento, Original_Submesa, Original_Iva_Incluido, Original_Porcentaje_Iva, Original_SerieTpv, Original_NumeroDoc)
        End Function
    End Class
    
End Namespace
