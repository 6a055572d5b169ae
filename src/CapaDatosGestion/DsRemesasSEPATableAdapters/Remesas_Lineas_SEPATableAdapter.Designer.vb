Namespace DsRemesasSEPATableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class Remesas_Lineas_SEPATableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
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
                        CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Remesas_Lineas_SEPA"
            tableMapping.ColumnMappings.Add("Num_Remesa", "Num_Remesa")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Num_Serie", "Num_Serie")
            tableMapping.ColumnMappings.Add("Num_Factura", "Num_Factura")
            tableMapping.ColumnMappings.Add("Fecha_Factura", "Fecha_Factura")
            tableMapping.ColumnMappings.Add("Num_Recibo", "Num_Recibo")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Cliente", "Nombre_Cliente")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Fecha_Vto", "Fecha_Vto")
            tableMapping.ColumnMappings.Add("Estado_Recibo", "Estado_Recibo")
            tableMapping.ColumnMappings.Add("Cta_IBAN", "Cta_IBAN")
            tableMapping.ColumnMappings.Add("Cta_Cliente", "Cta_Cliente")
            tableMapping.ColumnMappings.Add("Cta_IBAN_Anterior", "Cta_IBAN_Anterior")
            tableMapping.ColumnMappings.Add("Cta_Cliente_Anterior", "Cta_Cliente_Anterior")
            tableMapping.ColumnMappings.Add("Notificar_Cambio_Cta", "Notificar_Cambio_Cta")
            tableMapping.ColumnMappings.Add("Nombre_Banco", "Nombre_Banco")
            tableMapping.ColumnMappings.Add("BIC", "BIC")
            tableMapping.ColumnMappings.Add("Notificar_Cambio_Banco", "Notificar_Cambio_Banco")
            tableMapping.ColumnMappings.Add("Ref_Mandato", "Ref_Mandato")
            tableMapping.ColumnMappings.Add("Fecha_Mandato", "Fecha_Mandato")
            tableMapping.ColumnMappings.Add("Notificar_Cambio_Mandato", "Notificar_Cambio_Mandato")
            tableMapping.ColumnMappings.Add("Codigo_Pais", "Codigo_Pais")
            tableMapping.ColumnMappings.Add("Concepto_Recibo", "Concepto_Recibo")
            tableMapping.ColumnMappings.Add("Direccion_Cliente", "Direccion_Cliente")
            tableMapping.ColumnMappings.Add("CP_Cliente", "CP_Cliente")
            tableMapping.ColumnMappings.Add("Poblacion_Cliente", "Poblacion_Cliente")
            tableMapping.ColumnMappings.Add("Apunte_Agrupado", "Apunte_Agrupado")
            tableMapping.ColumnMappings.Add("Recibo_Impreso", "Recibo_Impreso")
            tableMapping.ColumnMappings.Add("Apunte_Manual", "Apunte_Manual")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Remesas_Lineas_SEPA] WHERE (([Num_Remesa] = @Original_Num_Remesa) AN" & _
                "D ([Linea] = @Original_Linea) AND ([Num_Serie] = @Original_Num_Serie) AND ([Nu" & _
                "m_Factura] = @Original_Num_Factura) AND ([Fecha_Factura] = @Original_Fecha_Factu" & _
                "ra) AND ([Num_Recibo] = @Original_Num_Recibo) AND ([Codigo_Cliente] = @Original_" & _
                "Codigo_Cliente) AND ([Nombre_Cliente] = @Original_Nombre_Cliente) AND ([Importe]" & _
                " = @Original_Importe) AND ([Fecha_Vto] = @Original_Fecha_Vto) AND ([Estado_Reci" & _
                "bo] = @Original_Estado_Recibo) AND ([Cta_IBAN] = @Original_Cta_IBAN) AND ([Cta_C" & _
                "liente] = @Original_Cta_Cliente) AND ([Cta_IBAN_Anterior] = @Original_Cta_IBAN_A" & _
                "nterior) AND ([Cta_Cliente_Anterior] = @Original_Cta_Cliente_Anterior) AND ([Not" & _
                "ificar_Cambio_Cta] = @Original_Notificar_Cambio_Cta) AND ([Nombre_Banco] = @Origi" & _
                "nal_Nombre_Banco) AND ([BIC] = @Original_BIC) AND ([Notificar_Cambio_Banco] = @Or" & _
                "iginal_Notificar_Cambio_Banco) AND ([Ref_Mandato] = @Original_Ref_Mandato) AND (" & _
                "[Fecha_Mandato] = @Original_Fecha_Mandato) AND ([Notificar_Cambio_Mandato] = @Ori" & _
                "ginal_Notificar_Cambio_Mandato) AND ([Codigo_Pais] = @Original_Codigo_Pais) AND ([Concepto_Recibo] = @Original_Concepto_Recibo) AND ([Direccion_Cliente] = @" & _
                "Original_Direccion_Cliente) AND ([CP_Cliente] = @Original_CP_Cliente) AND ([Pobla" & _
                "cion_Cliente] = @Original_Poblacion_Cliente) AND ([Apunte_Agrupado] = @Original_" & _
                "Apunte_Agrupado) AND ([Recibo_Impreso] = @Original_Recibo_Impreso) AND ([Apunte_" & _
                "Manual] = @Original_Apunte_Manual) AND ([Terminal] = @Original_Terminal))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_Factura", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Vto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_Recibo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_IBAN_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN_Anterior", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Cliente_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente_Anterior", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Notificar_Cambio_Cta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Cta", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Banco", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Notificar_Cambio_Banco", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Banco", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ref_Mandato", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ref_Mandato", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Mandato", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Mandato", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Notificar_Cambio_Mandato", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Mandato", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pais", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto_Recibo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto_Recibo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apunte_Agrupado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Agrupado", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo_Impreso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Impreso", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Remesas_Lineas_SEPA] ([Num_Remesa], [Linea], [Num_Serie], [Num_Factu" & _
                "ra], [Fecha_Factura], [Num_Recibo], [Codigo_Cliente], [Nombre_Cliente], [Importe" & _
                "], [Fecha_Vto], [Estado_Recibo], [Cta_IBAN], [Cta_Cliente], [Cta_IBAN_Anterior]," & _
                " [Cta_Cliente_Anterior], [Notificar_Cambio_Cta], [Nombre_Banco], [BIC], [Notifica" & _
                "r_Cambio_Banco], [Ref_Mandato], [Fecha_Mandato], [Notificar_Cambio_Mandato], [Cod" & _
                "igo_Pais], [Concepto_Recibo], [Direccion_Cliente], [CP_Cliente], [Poblacion_Clien" & _
                "te], [Apunte_Agrupado], [Recibo_Impreso], [Apunte_Manual], [Terminal]) VALUES (@N" & _
                "um_Remesa, @Linea, @Num_Serie, @Num_Factura, @Fecha_Factura, @Num_Recibo, @Codig" & _
                "o_Cliente, @Nombre_Cliente, @Importe, @Fecha_Vto, @Estado_Recibo, @Cta_IBAN, @Ct" & _
                "a_Cliente, @Cta_IBAN_Anterior, @Cta_Cliente_Anterior, @Notificar_Cambio_Cta, @Nom" & _
                "bre_Banco, @BIC, @Notificar_Cambio_Banco, @Ref_Mandato, @Fecha_Mandato, @Notifica" & _
                "r_Cambio_Mandato, @Codigo_Pais, @Concepto_Recibo, @Direccion_Cliente, @CP_Client" & _
                "e, @Poblacion_Cliente, @Apunte_Agrupado, @Recibo_Impreso, @Apunte_Manual, @Termin" & _
                "al);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT Num_Remesa, Linea, Num_" & _
                "Serie, Num_Factura, Fecha_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, I" & _
                "mporte, Fecha_Vto, Estado_Recibo, Cta_IBAN, Cta_Cliente, Cta_IBAN_Anterior, Cta_C" & _
                "liente_Anterior, Notificar_Cambio_Cta, Nombre_Banco, BIC, Notificar_Cambio_Banco" & _
                ", Ref_Mandato, Fecha_Mandato, Notificar_Cambio_Mandato, Codigo_Pais, Concepto_Rec" & _
                "ibo, Direccion_Cliente, CP_Cliente, Poblacion_Cliente, Apunte_Agrupado, Recibo_Im" & _
                "preso, Apunte_Manual, Terminal FROM Remesas_Lineas_SEPA WHERE (Linea = @Linea) AN" & _
                "D (Num_Remesa = @Num_Remesa)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_Factura", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Vto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_Recibo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_IBAN_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN_Anterior", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Cliente_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente_Anterior", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notificar_Cambio_Cta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Cta", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Banco", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notificar_Cambio_Banco", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Banco", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ref_Mandato", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ref_Mandato", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Mandato", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Mandato", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notificar_Cambio_Mandato", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Mandato", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pais", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto_Recibo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto_Recibo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apunte_Agrupado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Agrupado", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo_Impreso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Impreso", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Remesas_Lineas_SEPA] SET [Num_Remesa] = @Num_Remesa, [Linea] = @Linea, [" & _
                "Num_Serie] = @Num_Serie, [Num_Factura] = @Num_Factura, [Fecha_Factura] = @Fecha_" & _
                "Factura, [Num_Recibo] = @Num_Recibo, [Codigo_Cliente] = @Codigo_Cliente, [Nombre" & _
                "_Cliente] = @Nombre_Cliente, [Importe] = @Importe, [Fecha_Vto] = @Fecha_Vto, [Es" & _
                "tado_Recibo] = @Estado_Recibo, [Cta_IBAN] = @Cta_IBAN, [Cta_Cliente] = @Cta_Clien" & _
                "te, [Cta_IBAN_Anterior] = @Cta_IBAN_Anterior, [Cta_Cliente_Anterior] = @Cta_Clien" & _
                "te_Anterior, [Notificar_Cambio_Cta] = @Notificar_Cambio_Cta, [Nombre_Banco] = @No" & _
                "mbre_Banco, [BIC] = @BIC, [Notificar_Cambio_Banco] = @Notificar_Cambio_Banco, [Ref" & _
                "_Mandato] = @Ref_Mandato, [Fecha_Mandato] = @Fecha_Mandato, [Notificar_Cambio_Man" & _
                "dato] = @Notificar_Cambio_Mandato, [Codigo_Pais] = @Codigo_Pais, [Concepto_Recibo" & _
                "] = @Concepto_Recibo, [Direccion_Cliente] = @Direccion_Cliente, [CP_Cliente] = @C" & _
                "P_Cliente, [Poblacion_Cliente] = @Poblacion_Cliente, [Apunte_Agrupado] = @Apunte_" & _
                "Agrupado, [Recibo_Impreso] = @Recibo_Impreso, [Apunte_Manual] = @Apunte_Manual, [" & _
                "Terminal] = @Terminal WHERE (([Num_Remesa] = @Original_Num_Remesa) AND ([Linea] =" & _
                " @Original_Linea) AND ([Num_Serie] = @Original_Num_Serie) AND ([Num_Factura] = @O" & _
                "riginal_Num_Factura) AND ([Fecha_Factura] = @Original_Fecha_Factura) AND ([Num_Re" & _
                "cibo] = @Original_Num_Recibo) AND ([Codigo_Cliente] = @Original_Codigo_Cliente) A" & _
                "ND ([Nombre_Cliente] = @Original_Nombre_Cliente) AND ([Importe] = @Original_Impor" & _
                "te) AND ([Fecha_Vto] = @Original_Fecha_Vto) AND ([Estado_Recibo] = @Original_Esta" & _
                "do_Recibo) AND ([Cta_IBAN] = @Original_Cta_IBAN) AND ([Cta_Cliente] = @Original_C" & _
                "ta_Cliente) AND ([Cta_IBAN_Anterior] = @Original_Cta_IBAN_Anterior) AND ([Cta_Cli" & _
                "ente_Anterior] = @Original_Cta_Cliente_Anterior) AND ([Notificar_Cambio_Cta] = @O" & _
                "riginal_Notificar_Cambio_Cta) AND ([Nombre_Banco] = @Original_Nombre_Banco) AND (" & _
                "[BIC] = @Original_BIC) AND ([Notificar_Cambio_Banco] = @Original_Notificar_Cambio" & _
                "_Banco) AND ([Ref_Mandato] = @Original_Ref_Mandato) AND ([Fecha_Mandato] = @Origi" & _
                "nal_Fecha_Mandato) AND ([Notificar_Cambio_Mandato] = @Original_Notificar_Cambio_M" & _
                "andato) AND ([Codigo_Pais] = @Original_Codigo_Pais) AND ([Concepto_Recibo] = @Ori" & _
                "ginal_Concepto_Recibo) AND ([Direccion_Cliente] = @Original_Direccion_Cliente) AN" & _
                "D ([CP_Cliente] = @Original_CP_Cliente) AND ([Poblacion_Cliente] = @Original_Pobl" & _
                "acion_Cliente) AND ([Apunte_Agrupado] = @Original_Apunte_Agrupado) AND ([Recibo_I" & _
                "mpreso] = @Original_Recibo_Impreso) AND ([Apunte_Manual] = @Original_Apunte_Manua" & _
                "l) AND ([Terminal] = @Original_Terminal));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELE" & _
                "CT Num_Remesa, Linea, Num_Serie, Num_Factura, Fecha_Factura, Num_Recibo, Codigo_" & _
                "Cliente, Nombre_Cliente, Importe, Fecha_Vto, Estado_Recibo, Cta_IBAN, Cta_Client" & _
                "e, Cta_IBAN_Anterior, Cta_Cliente_Anterior, Notificar_Cambio_Cta, Nombre_Banco, B" & _
                "IC, Notificar_Cambio_Banco, Ref_Mandato, Fecha_Mandato, Notificar_Cambio_Mandato," & _
                " Codigo_Pais, Concepto_Recibo, Direccion_Cliente, CP_Cliente, Poblacion_Cliente, " & _
                "Apunte_Agrupado, Recibo_Impreso, Apunte_Manual, Terminal FROM Remesas_Lineas_SEPA" & _
                " WHERE (Linea = @Linea) AND (Num_Remesa = @Num_Remesa)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_Factura", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Vto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Estado_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_Recibo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_IBAN_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN_Anterior", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Cliente_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente_Anterior", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notificar_Cambio_Cta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Cta", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Banco", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notificar_Cambio_Banco", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Banco", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ref_Mandato", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ref_Mandato", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Mandato", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Mandato", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notificar_Cambio_Mandato", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Mandato", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pais", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto_Recibo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto_Recibo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apunte_Agrupado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Agrupado", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibo_Impreso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Impreso", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Remesa", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Factura", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Num_Factura", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Factura", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Factura", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Num_Recibo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Vto", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Estado_Recibo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Estado_Recibo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_IBAN_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_IBAN_Anterior", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Cliente_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Cliente_Anterior", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Notificar_Cambio_Cta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Cta", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Banco", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Notificar_Cambio_Banco", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Banco", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ref_Mandato", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ref_Mandato", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Mandato", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Mandato", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Notificar_Cambio_Mandato", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notificar_Cambio_Mandato", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pais", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto_Recibo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto_Recibo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CP_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CP_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Cliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apunte_Agrupado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Agrupado", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibo_Impreso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibo_Impreso", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apunte_Manual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apunte_Manual", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos_Gestion.My.MySettings.Default.CapaDatos_GestionConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Num_Remesa, Linea, Num_Serie, Num_Factura, Fecha_Factura, Num_R" & _
                "ecibo, Codigo_Cliente, Nombre_Cliente, Importe, Fecha_Vto, Estado_Recibo, Cta_IB" & _
                "AN, Cta_Cliente, Cta_IBAN_Anterior, Cta_Cliente_Anterior, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         Notificar_Cambio_Cta, Nombre_Banco, BIC, Notificar_Camb" & _
                "io_Banco, Ref_Mandato, Fecha_Mandato, Notificar_Cambio_Mandato, Codigo_Pais, Conc" & _
                "epto_Recibo, Direccion_Cliente, CP_Cliente, Poblacion_Cliente, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         Apunte_Agrupado, Recibo_Impreso, Apunte_Manual, Termina" & _
                "l" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Remesas_Lineas_SEPA"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsRemesasSEPA.Remesas_Lineas_SEPADataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As DsRemesasSEPA.Remesas_Lineas_SEPADataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsRemesasSEPA.Remesas_Lineas_SEPADataTable = New DsRemesasSEPA.Remesas_Lineas_SEPADataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As DsRemesasSEPA.Remesas_Lineas_SEPADataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As DsRemesasSEPA) As Integer
            Return Me.Adapter.Update(dataSet, "Remesas_Lineas_SEPA")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overloads Overridable Function Delete(ByVal Original_Num_Remesa As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Num_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Fecha_Factura As Date, ByVal Original_Num_Recibo As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Fecha_Vto As Date, ByVal Original_Estado_Recibo As Decimal, ByVal Original_Cta_IBAN As String, ByVal Original_Cta_Cliente As String, ByVal Original_Cta_IBAN_Anterior As String, ByVal Original_Cta_Cliente_Anterior As String, ByVal Original_Notificar_Cambio_Cta As Boolean, ByVal Original_Nombre_Banco As String, ByVal Original_BIC As String, ByVal Original_Notificar_Cambio_Banco As Boolean, ByVal Original_Ref_Mandato As String, ByVal Original_Fecha_Mandato As Date, ByVal Original_Notificar_Cambio_Mandato As Boolean, ByVal Original_Codigo_Pais As String, ByVal Original_Concepto_Recibo As String, ByVal Original_Direccion_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_Apunte_Agrupado As Boolean, ByVal Original_Recibo_Impreso As Boolean, ByVal Original_Apunte_Manual As Boolean, ByVal Original_Terminal As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Num_Remesa, Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea, Decimal)
            If (Original_Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Num_Serie, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Num_Factura, Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha_Factura, Date)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Num_Recibo, Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Codigo_Cliente, Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Nombre_Cliente, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Importe, Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Fecha_Vto, Date)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Estado_Recibo, Decimal)
            If (Original_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_IBAN")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Cta_IBAN, String)
            End If
            If (Original_Cta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Cta_Cliente, String)
            End If
            If (Original_Cta_IBAN_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_IBAN_Anterior")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Cta_IBAN_Anterior, String)
            End If
            If (Original_Cta_Cliente_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Cliente_Anterior")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Cta_Cliente_Anterior, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Notificar_Cambio_Cta, Boolean)
            If (Original_Nombre_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Banco")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Nombre_Banco, String)
            End If
            If (Original_BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BIC")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_BIC, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Notificar_Cambio_Banco, Boolean)
            If (Original_Ref_Mandato Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ref_Mandato")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Ref_Mandato, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Fecha_Mandato, Date)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Notificar_Cambio_Mandato, Boolean)
            If (Original_Codigo_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Pais")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Codigo_Pais, String)
            End If
            If (Original_Concepto_Recibo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto_Recibo")
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Concepto_Recibo, String)
            End If
            If (Original_Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Direccion_Cliente, String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_CP_Cliente, String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Poblacion_Cliente, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Apunte_Agrupado, Boolean)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Recibo_Impreso, Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Apunte_Manual, Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Terminal, Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overloads Overridable Function Insert(ByVal Num_Remesa As Decimal, ByVal Linea As Decimal, ByVal Num_Serie As String, ByVal Num_Factura As Decimal, ByVal Fecha_Factura As Date, ByVal Num_Recibo As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Importe As Decimal, ByVal Fecha_Vto As Date, ByVal Estado_Recibo As Decimal, ByVal Cta_IBAN As String, ByVal Cta_Cliente As String, ByVal Cta_IBAN_Anterior As String, ByVal Cta_Cliente_Anterior As String, ByVal Notificar_Cambio_Cta As Boolean, ByVal Nombre_Banco As String, ByVal BIC As String, ByVal Notificar_Cambio_Banco As Boolean, ByVal Ref_Mandato As String, ByVal Fecha_Mandato As Date, ByVal Notificar_Cambio_Mandato As Boolean, ByVal Codigo_Pais As String, ByVal Concepto_Recibo As String, ByVal Direccion_Cliente As String, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal Apunte_Agrupado As Boolean, ByVal Recibo_Impreso As Boolean, ByVal Apunte_Manual As Boolean, ByVal Terminal As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Num_Remesa, Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea, Decimal)
            If (Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Num_Serie, String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Num_Factura, Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Fecha_Factura, Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Num_Recibo, Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Codigo_Cliente, Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Nombre_Cliente, String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Importe, Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Fecha_Vto, Date)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Estado_Recibo, Decimal)
            If (Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_IBAN")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Cta_IBAN, String)
            End If
            If (Cta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Cta_Cliente, String)
            End If
            If (Cta_IBAN_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_IBAN_Anterior")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Cta_IBAN_Anterior, String)
            End If
            If (Cta_Cliente_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Cliente_Anterior")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Cta_Cliente_Anterior, String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Notificar_Cambio_Cta, Boolean)
            If (Nombre_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Banco")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Nombre_Banco, String)
            End If
            If (BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BIC")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(BIC, String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Notificar_Cambio_Banco, Boolean)
            If (Ref_Mandato Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ref_Mandato")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Ref_Mandato, String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Fecha_Mandato, Date)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Notificar_Cambio_Mandato, Boolean)
            If (Codigo_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Pais")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Codigo_Pais, String)
            End If
            If (Concepto_Recibo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto_Recibo")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Concepto_Recibo, String)
            End If
            If (Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Direccion_Cliente, String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CP_Cliente, String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Poblacion_Cliente, String)
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Apunte_Agrupado, Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Recibo_Impreso, Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Apunte_Manual, Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Terminal, Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal Num_Remesa As Decimal, ByVal Linea As Decimal, ByVal Num_Serie As String, ByVal Num_Factura As Decimal, ByVal Fecha_Factura As Date, ByVal Num_Recibo As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Importe As Decimal, ByVal Fecha_Vto As Date, ByVal Estado_Recibo As Decimal, ByVal Cta_IBAN As String, ByVal Cta_Cliente As String, ByVal Cta_IBAN_Anterior As String, ByVal Cta_Cliente_Anterior As String, ByVal Notificar_Cambio_Cta As Boolean, ByVal Nombre_Banco As String, ByVal BIC As String, ByVal Notificar_Cambio_Banco As Boolean, ByVal Ref_Mandato As String, ByVal Fecha_Mandato As Date, ByVal Notificar_Cambio_Mandato As Boolean, ByVal Codigo_Pais As String, ByVal Concepto_Recibo As String, ByVal Direccion_Cliente As String, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal Apunte_Agrupado As Boolean, ByVal Recibo_Impreso As Boolean, ByVal Apunte_Manual As Boolean, ByVal Terminal As Decimal, ByVal Original_Num_Remesa As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Num_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Fecha_Factura As Date, ByVal Original_Num_Recibo As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Fecha_Vto As Date, ByVal Original_Estado_Recibo As Decimal, ByVal Original_Cta_IBAN As String, ByVal Original_Cta_Cliente As String, ByVal Original_Cta_IBAN_Anterior As String, ByVal Original_Cta_Cliente_Anterior As String, ByVal Original_Notificar_Cambio_Cta As Boolean, ByVal Original_Nombre_Banco As String, ByVal Original_BIC As String, ByVal Original_Notificar_Cambio_Banco As Boolean, ByVal Original_Ref_Mandato As String, ByVal Original_Fecha_Mandato As Date, ByVal Original_Notificar_Cambio_Mandato As Boolean, ByVal Original_Codigo_Pais As String, ByVal Original_Concepto_Recibo As String, ByVal Original_Direccion_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_Apunte_Agrupado As Boolean, ByVal Original_Recibo_Impreso As Boolean, ByVal Original_Apunte_Manual As Boolean, ByVal Original_Terminal As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Num_Remesa, Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea, Decimal)
            If (Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Num_Serie, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Num_Factura, Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Fecha_Factura, Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Num_Recibo, Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Codigo_Cliente, Decimal)
            If (Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Nombre_Cliente, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Importe, Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Fecha_Vto, Date)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Estado_Recibo, Decimal)
            If (Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_IBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Cta_IBAN, String)
            End If
            If (Cta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Cta_Cliente, String)
            End If
            If (Cta_IBAN_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_IBAN_Anterior")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Cta_IBAN_Anterior, String)
            End If
            If (Cta_Cliente_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Cliente_Anterior")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Cta_Cliente_Anterior, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Notificar_Cambio_Cta, Boolean)
            If (Nombre_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Banco")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Nombre_Banco, String)
            End If
            If (BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BIC")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(BIC, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Notificar_Cambio_Banco, Boolean)
            If (Ref_Mandato Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ref_Mandato")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Ref_Mandato, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Fecha_Mandato, Date)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Notificar_Cambio_Mandato, Boolean)
            If (Codigo_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Pais")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Codigo_Pais, String)
            End If
            If (Concepto_Recibo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Concepto_Recibo")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Concepto_Recibo, String)
            End If
            If (Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Direccion_Cliente, String)
            End If
            If (CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(CP_Cliente, String)
            End If
            If (Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Poblacion_Cliente, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Apunte_Agrupado, Boolean)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Recibo_Impreso, Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Apunte_Manual, Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Terminal, Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Num_Remesa, Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Linea, Decimal)
            If (Original_Num_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Num_Serie, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Num_Factura, Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Fecha_Factura, Date)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Num_Recibo, Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Codigo_Cliente, Decimal)
            If (Original_Nombre_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Nombre_Cliente, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Importe, Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Fecha_Vto, Date)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Estado_Recibo, Decimal)
            If (Original_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_IBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Cta_IBAN, String)
            End If
            If (Original_Cta_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Cta_Cliente, String)
            End If
            If (Original_Cta_IBAN_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_IBAN_Anterior")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Cta_IBAN_Anterior, String)
            End If
            If (Original_Cta_Cliente_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Cliente_Anterior")
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Cta_Cliente_Anterior, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Notificar_Cambio_Cta, Boolean)
            If (Original_Nombre_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Banco")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Nombre_Banco, String)
            End If
            If (Original_BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BIC")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_BIC, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Notificar_Cambio_Banco, Boolean)
            If (Original_Ref_Mandato Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ref_Mandato")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Ref_Mandato, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Fecha_Mandato, Date)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Notificar_Cambio_Mandato, Boolean)
            If (Original_Codigo_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Pais")
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Codigo_Pais, String)
            End If
            If (Original_Concepto_Recibo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Concepto_Recibo")
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Concepto_Recibo, String)
            End If
            If (Original_Direccion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Direccion_Cliente, String)
            End If
            If (Original_CP_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CP_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_CP_Cliente, String)
            End If
            If (Original_Poblacion_Cliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Poblacion_Cliente, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Apunte_Agrupado, Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Recibo_Impreso, Boolean)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Apunte_Manual, Boolean)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Terminal, Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal Num_Serie As String, ByVal Num_Factura As Decimal, ByVal Fecha_Factura As Date, ByVal Num_Recibo As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Importe As Decimal, ByVal Fecha_Vto As Date, ByVal Estado_Recibo As Decimal, ByVal Cta_IBAN As String, ByVal Cta_Cliente As String, ByVal Cta_IBAN_Anterior As String, ByVal Cta_Cliente_Anterior As String, ByVal Notificar_Cambio_Cta As Boolean, ByVal Nombre_Banco As String, ByVal BIC As String, ByVal Notificar_Cambio_Banco As Boolean, ByVal Ref_Mandato As String, ByVal Fecha_Mandato As Date, ByVal Notificar_Cambio_Mandato As Boolean, ByVal Codigo_Pais As String, ByVal Concepto_Recibo As String, ByVal Direccion_Cliente As String, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal Apunte_Agrupado As Boolean, ByVal Recibo_Impreso As Boolean, ByVal Apunte_Manual As Boolean, ByVal Terminal As Decimal, ByVal Original_Num_Remesa As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Num_Serie As String, ByVal Original_Num_Factura As Decimal, ByVal Original_Fecha_Factura As Date, ByVal Original_Num_Recibo As Decimal, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_Nombre_Cliente As String, ByVal Original_Importe As Decimal, ByVal Original_Fecha_Vto As Date, ByVal Original_Estado_Recibo As Decimal, ByVal Original_Cta_IBAN As String, ByVal Original_Cta_Cliente As String, ByVal Original_Cta_IBAN_Anterior As String, ByVal Original_Cta_Cliente_Anterior As String, ByVal Original_Notificar_Cambio_Cta As Boolean, ByVal Original_Nombre_Banco As String, ByVal Original_BIC As String, ByVal Original_Notificar_Cambio_Banco As Boolean, ByVal Original_Ref_Mandato As String, ByVal Original_Fecha_Mandato As Date, ByVal Original_Notificar_Cambio_Mandato As Boolean, ByVal Original_Codigo_Pais As String, ByVal Original_Concepto_Recibo As String, ByVal Original_Direccion_Cliente As String, ByVal Original_CP_Cliente As String, ByVal Original_Poblacion_Cliente As String, ByVal Original_Apunte_Agrupado As Boolean, ByVal Original_Recibo_Impreso As Boolean, ByVal Original_Apunte_Manual As Boolean, ByVal Original_Terminal As Decimal) As Integer
            Return Me.Update(Original_Num_Remesa, Original_Linea, Num_Serie, Num_Factura, Fecha_Factura, Num_Recibo, Codigo_Cliente, Nombre_Cliente, Importe, Fecha_Vto, Estado_Recibo, Cta_IBAN, Cta_Cliente, Cta_IBAN_Anterior, Cta_Cliente_Anterior, Notificar_Cambio_Cta, Nombre_Banco, BIC, Notificar_Cambio_Banco, Ref_Mandato, Fecha_Mandato, Notificar_Cambio_Mandato, Codigo_Pais, Concepto_Recibo, Direccion_Cliente, CP_Cliente, Poblacion_Cliente, Apunte_Agrupado, Recibo_Impreso, Apunte_Manual, Terminal, Original_Num_Remesa, Original_Linea, Original_Num_Serie, Original_Num_Factura, Original_Fecha_Factura, Original_Num_Recibo, Original_Codigo_Cliente, Original_Nombre_Cliente, Original_Importe, Original_Fecha_Vto, Original_Estado_Recibo, Original_Cta_IBAN, Original_Cta_Cliente, Original_Cta_IBAN_Anterior, Original_Cta_Cliente_Anterior, Original_Notificar_Cambio_Cta, Original_Nombre_Banco, Original_BIC, Original_Notificar_Cambio_Banco, Original_Ref_Mandato, Original_Fecha_Mandato, Original_Notificar_Cambio_Mandato, Original_Codigo_Pais, Original_Concepto_Recibo, Original_Direccion_Cliente, Original_CP_Cliente, Original_Poblacion_Cliente, Original_Apunte_Agrupado, Original_Recibo_Impreso, Original_Apunte_Manual, Original_Terminal)
        End Function
    End Class

End Namespace
