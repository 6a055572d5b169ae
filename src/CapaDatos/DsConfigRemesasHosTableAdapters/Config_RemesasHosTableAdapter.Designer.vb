Option Strict Off
Option Explicit On

Namespace DsConfigRemesasHosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_RemesasHosTableAdapter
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
            tableMapping.DataSetTable = "Config_RemesasHos"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Nombre_Presentador", "Nombre_Presentador")
            tableMapping.ColumnMappings.Add("Nif_Presentandor", "Nif_Presentandor")
            tableMapping.ColumnMappings.Add("Agencia_Receptora", "Agencia_Receptora")
            tableMapping.ColumnMappings.Add("Nombre_Ordenante", "Nombre_Ordenante")
            tableMapping.ColumnMappings.Add("Nif_Ordenante", "Nif_Ordenante")
            tableMapping.ColumnMappings.Add("Cta_Bancaria_Ingreso", "Cta_Bancaria_Ingreso")
            tableMapping.ColumnMappings.Add("Sufijo_Facturacion", "Sufijo_Facturacion")
            tableMapping.ColumnMappings.Add("Forma_De_Pago", "Forma_De_Pago")
            tableMapping.ColumnMappings.Add("Disenyo_Recibos", "Disenyo_Recibos")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("BIC", "BIC")
            tableMapping.ColumnMappings.Add("Cuenta_IBAN", "Cuenta_IBAN")
            tableMapping.ColumnMappings.Add("Tipo_Mandato", "Tipo_Mandato")
            tableMapping.ColumnMappings.Add("Codigo_Pais", "Codigo_Pais")
            tableMapping.ColumnMappings.Add("Persona_Juridica_Fisica", "Persona_Juridica_Fisica")
            tableMapping.ColumnMappings.Add("Disenyo_RecibosSEPA", "Disenyo_RecibosSEPA")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_RemesasHos] WHERE (([Codigo] = @Original_Codigo) AND ([Nombr"& _ 
                "e_Presentador] = @Original_Nombre_Presentador) AND ([Nif_Presentandor] = @Origin"& _ 
                "al_Nif_Presentandor) AND ([Agencia_Receptora] = @Original_Agencia_Receptora) AND"& _ 
                " ([Nombre_Ordenante] = @Original_Nombre_Ordenante) AND ([Nif_Ordenante] = @Orig"& _ 
                "inal_Nif_Ordenante) AND ([Cta_Bancaria_Ingreso] = @Original_Cta_Bancaria_Ingreso"& _ 
                ") AND ([Sufijo_Facturacion] = @Original_Sufijo_Facturacion) AND ([Forma_De_Pago]"& _ 
                " = @Original_Forma_De_Pago) AND ([Disenyo_Recibos] = @Original_Disenyo_Recibos) "& _ 
                "AND ([Terminal] = @Original_Terminal) AND ([BIC] = @Original_BIC) AND ([Cuenta_I"& _ 
                "BAN] = @Original_Cuenta_IBAN) AND ([Tipo_Mandato] = @Original_Tipo_Mandato) AND "& _ 
                "([Codigo_Pais] = @Original_Codigo_Pais) AND ([Persona_Juridica_Fisica] = @Origin"& _ 
                "al_Persona_Juridica_Fisica) AND ([Disenyo_RecibosSEPA] = @Original_Disenyo_Recib"& _ 
                "osSEPA))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Presentador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Presentador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif_Presentandor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Presentandor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agencia_Receptora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Agencia_Receptora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Ordenante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Ordenante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif_Ordenante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Ordenante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Bancaria_Ingreso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Bancaria_Ingreso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sufijo_Facturacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Sufijo_Facturacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_De_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_De_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Recibos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Recibos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_IBAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Mandato", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Mandato", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pais", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Persona_Juridica_Fisica", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Persona_Juridica_Fisica", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_RecibosSEPA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_RecibosSEPA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_RemesasHos] ([Codigo], [Nombre_Presentador], [Nif_Presentando"& _ 
                "r], [Agencia_Receptora], [Nombre_Ordenante], [Nif_Ordenante], [Cta_Bancaria_Ingr"& _ 
                "eso], [Sufijo_Facturacion], [Forma_De_Pago], [Disenyo_Recibos], [Terminal], [BIC"& _ 
                "], [Cuenta_IBAN], [Tipo_Mandato], [Codigo_Pais], [Persona_Juridica_Fisica], [Dis"& _ 
                "enyo_RecibosSEPA]) VALUES (@Codigo, @Nombre_Presentador, @Nif_Presentandor, @Age"& _ 
                "ncia_Receptora, @Nombre_Ordenante, @Nif_Ordenante, @Cta_Bancaria_Ingreso, @Sufij"& _ 
                "o_Facturacion, @Forma_De_Pago, @Disenyo_Recibos, @Terminal, @BIC, @Cuenta_IBAN, "& _ 
                "@Tipo_Mandato, @Codigo_Pais, @Persona_Juridica_Fisica, @Disenyo_RecibosSEPA);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Cod"& _ 
                "igo, Nombre_Presentador, Nif_Presentandor, Agencia_Receptora, Nombre_Ordenante, "& _ 
                "Nif_Ordenante, Cta_Bancaria_Ingreso, Sufijo_Facturacion, Forma_De_Pago, Disenyo_"& _ 
                "Recibos, Terminal, BIC, Cuenta_IBAN, Tipo_Mandato, Codigo_Pais, Persona_Juridica"& _ 
                "_Fisica, Disenyo_RecibosSEPA FROM Config_RemesasHos WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Presentador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Presentador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif_Presentandor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Presentandor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agencia_Receptora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Agencia_Receptora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Ordenante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Ordenante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif_Ordenante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Ordenante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Bancaria_Ingreso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Bancaria_Ingreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sufijo_Facturacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Sufijo_Facturacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_De_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_De_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Recibos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Recibos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_IBAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Mandato", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Mandato", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pais", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Persona_Juridica_Fisica", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Persona_Juridica_Fisica", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_RecibosSEPA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_RecibosSEPA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_RemesasHos] SET [Codigo] = @Codigo, [Nombre_Presentador] = @Nombre"& _ 
                "_Presentador, [Nif_Presentandor] = @Nif_Presentandor, [Agencia_Receptora] = @Agen"& _ 
                "cia_Receptora, [Nombre_Ordenante] = @Nombre_Ordenante, [Nif_Ordenante] = @Nif_Or"& _ 
                "denante, [Cta_Bancaria_Ingreso] = @Cta_Bancaria_Ingreso, [Sufijo_Facturacion] = "& _ 
                "@Sufijo_Facturacion, [Forma_De_Pago] = @Forma_De_Pago, [Disenyo_Recibos] = @Dise"& _ 
                "nyo_Recibos, [Terminal] = @Terminal, [BIC] = @BIC, [Cuenta_IBAN] = @Cuenta_IBAN,"& _ 
                " [Tipo_Mandato] = @Tipo_Mandato, [Codigo_Pais] = @Codigo_Pais, [Persona_Juridica"& _ 
                "_Fisica] = @Persona_Juridica_Fisica, [Disenyo_RecibosSEPA] = @Disenyo_RecibosSEP"& _ 
                "A WHERE (([Codigo] = @Original_Codigo) AND ([Nombre_Presentador] = @Original_Nom"& _ 
                "bre_Presentador) AND ([Nif_Presentandor] = @Original_Nif_Presentandor) AND ([Age"& _ 
                "ncia_Receptora] = @Original_Agencia_Receptora) AND ([Nombre_Ordenante] = @Origin"& _ 
                "al_Nombre_Ordenante) AND ([Nif_Ordenante] = @Original_Nif_Ordenante) AND ([Cta_B"& _ 
                "ancaria_Ingreso] = @Original_Cta_Bancaria_Ingreso) AND ([Sufijo_Facturacion] = @"& _ 
                "Original_Sufijo_Facturacion) AND ([Forma_De_Pago] = @Original_Forma_De_Pago) AND"& _ 
                " ([Disenyo_Recibos] = @Original_Disenyo_Recibos) AND ([Terminal] = @Original_Ter"& _ 
                "minal) AND ([BIC] = @Original_BIC) AND ([Cuenta_IBAN] = @Original_Cuenta_IBAN) A"& _ 
                "ND ([Tipo_Mandato] = @Original_Tipo_Mandato) AND ([Codigo_Pais] = @Original_Codi"& _ 
                "go_Pais) AND ([Persona_Juridica_Fisica] = @Original_Persona_Juridica_Fisica) AND"& _ 
                " ([Disenyo_RecibosSEPA] = @Original_Disenyo_RecibosSEPA));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Nombre_Presentador, Nif"& _ 
                "_Presentandor, Agencia_Receptora, Nombre_Ordenante, Nif_Ordenante, Cta_Bancaria_"& _ 
                "Ingreso, Sufijo_Facturacion, Forma_De_Pago, Disenyo_Recibos, Terminal, BIC, Cuen"& _ 
                "ta_IBAN, Tipo_Mandato, Codigo_Pais, Persona_Juridica_Fisica, Disenyo_RecibosSEPA"& _ 
                " FROM Config_RemesasHos WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Presentador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Presentador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif_Presentandor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Presentandor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Agencia_Receptora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Agencia_Receptora", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Ordenante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Ordenante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif_Ordenante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Ordenante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Bancaria_Ingreso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Bancaria_Ingreso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sufijo_Facturacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Sufijo_Facturacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_De_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_De_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Recibos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Recibos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_IBAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Mandato", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Mandato", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pais", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Persona_Juridica_Fisica", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Persona_Juridica_Fisica", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_RecibosSEPA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_RecibosSEPA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Presentador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Presentador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif_Presentandor", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Presentandor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Agencia_Receptora", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Agencia_Receptora", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Ordenante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Ordenante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif_Ordenante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Ordenante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Bancaria_Ingreso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Bancaria_Ingreso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sufijo_Facturacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Sufijo_Facturacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_De_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Forma_De_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Recibos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Recibos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BIC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_IBAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Mandato", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Tipo_Mandato", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pais", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Persona_Juridica_Fisica", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Persona_Juridica_Fisica", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_RecibosSEPA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_RecibosSEPA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Nombre_Presentador, Nif_Presentandor, Agencia_Receptora"& _ 
                ", Nombre_Ordenante, Nif_Ordenante, Cta_Bancaria_Ingreso, Sufijo_Facturacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     Forma_De_Pago, Disenyo_Recibos, Terminal, BIC, Cuenta_IBAN, Tipo_Mandato, C"& _ 
                "odigo_Pais, Persona_Juridica_Fisica, Disenyo_RecibosSEPA"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_RemesasH"& _ 
                "os"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigRemesasHos.Config_RemesasHosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigRemesasHos.Config_RemesasHosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigRemesasHos.Config_RemesasHosDataTable = New DsConfigRemesasHos.Config_RemesasHosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigRemesasHos.Config_RemesasHosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigRemesasHos) As Integer
            Return Me.Adapter.Update(dataSet, "Config_RemesasHos")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Nombre_Presentador As String, ByVal Original_Nif_Presentandor As String, ByVal Original_Agencia_Receptora As Decimal, ByVal Original_Nombre_Ordenante As String, ByVal Original_Nif_Ordenante As String, ByVal Original_Cta_Bancaria_Ingreso As String, ByVal Original_Sufijo_Facturacion As Decimal, ByVal Original_Forma_De_Pago As Decimal, ByVal Original_Disenyo_Recibos As String, ByVal Original_Terminal As Decimal, ByVal Original_BIC As String, ByVal Original_Cuenta_IBAN As String, ByVal Original_Tipo_Mandato As Decimal, ByVal Original_Codigo_Pais As String, ByVal Original_Persona_Juridica_Fisica As Decimal, ByVal Original_Disenyo_RecibosSEPA As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Nombre_Presentador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Presentador")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Nombre_Presentador,String)
            End If
            If (Original_Nif_Presentandor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif_Presentandor")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Nif_Presentandor,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Agencia_Receptora,Decimal)
            If (Original_Nombre_Ordenante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Ordenante")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Nombre_Ordenante,String)
            End If
            If (Original_Nif_Ordenante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif_Ordenante")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Nif_Ordenante,String)
            End If
            If (Original_Cta_Bancaria_Ingreso Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Bancaria_Ingreso")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Cta_Bancaria_Ingreso,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Sufijo_Facturacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Forma_De_Pago,Decimal)
            If (Original_Disenyo_Recibos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Recibos")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Disenyo_Recibos,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Terminal,Decimal)
            If (Original_BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BIC")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_BIC,String)
            End If
            If (Original_Cuenta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_IBAN")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Cuenta_IBAN,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Tipo_Mandato,Decimal)
            If (Original_Codigo_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Pais")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Codigo_Pais,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Persona_Juridica_Fisica,Decimal)
            If (Original_Disenyo_RecibosSEPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_RecibosSEPA")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Disenyo_RecibosSEPA,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Nombre_Presentador As String, ByVal Nif_Presentandor As String, ByVal Agencia_Receptora As Decimal, ByVal Nombre_Ordenante As String, ByVal Nif_Ordenante As String, ByVal Cta_Bancaria_Ingreso As String, ByVal Sufijo_Facturacion As Decimal, ByVal Forma_De_Pago As Decimal, ByVal Disenyo_Recibos As String, ByVal Terminal As Decimal, ByVal BIC As String, ByVal Cuenta_IBAN As String, ByVal Tipo_Mandato As Decimal, ByVal Codigo_Pais As String, ByVal Persona_Juridica_Fisica As Decimal, ByVal Disenyo_RecibosSEPA As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Nombre_Presentador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Presentador")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Nombre_Presentador,String)
            End If
            If (Nif_Presentandor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif_Presentandor")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Nif_Presentandor,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Agencia_Receptora,Decimal)
            If (Nombre_Ordenante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Ordenante")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Nombre_Ordenante,String)
            End If
            If (Nif_Ordenante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif_Ordenante")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Nif_Ordenante,String)
            End If
            If (Cta_Bancaria_Ingreso Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Bancaria_Ingreso")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Cta_Bancaria_Ingreso,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Sufijo_Facturacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Forma_De_Pago,Decimal)
            If (Disenyo_Recibos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Recibos")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Disenyo_Recibos,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Terminal,Decimal)
            If (BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BIC")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(BIC,String)
            End If
            If (Cuenta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_IBAN")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Cuenta_IBAN,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Tipo_Mandato,Decimal)
            If (Codigo_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Pais")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Codigo_Pais,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Persona_Juridica_Fisica,Decimal)
            If (Disenyo_RecibosSEPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_RecibosSEPA")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Disenyo_RecibosSEPA,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Nombre_Presentador As String, ByVal Nif_Presentandor As String, ByVal Agencia_Receptora As Decimal, ByVal Nombre_Ordenante As String, ByVal Nif_Ordenante As String, ByVal Cta_Bancaria_Ingreso As String, ByVal Sufijo_Facturacion As Decimal, ByVal Forma_De_Pago As Decimal, ByVal Disenyo_Recibos As String, ByVal Terminal As Decimal, ByVal BIC As String, ByVal Cuenta_IBAN As String, ByVal Tipo_Mandato As Decimal, ByVal Codigo_Pais As String, ByVal Persona_Juridica_Fisica As Decimal, ByVal Disenyo_RecibosSEPA As String, ByVal Original_Codigo As Decimal, ByVal Original_Nombre_Presentador As String, ByVal Original_Nif_Presentandor As String, ByVal Original_Agencia_Receptora As Decimal, ByVal Original_Nombre_Ordenante As String, ByVal Original_Nif_Ordenante As String, ByVal Original_Cta_Bancaria_Ingreso As String, ByVal Original_Sufijo_Facturacion As Decimal, ByVal Original_Forma_De_Pago As Decimal, ByVal Original_Disenyo_Recibos As String, ByVal Original_Terminal As Decimal, ByVal Original_BIC As String, ByVal Original_Cuenta_IBAN As String, ByVal Original_Tipo_Mandato As Decimal, ByVal Original_Codigo_Pais As String, ByVal Original_Persona_Juridica_Fisica As Decimal, ByVal Original_Disenyo_RecibosSEPA As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Nombre_Presentador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Presentador")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Nombre_Presentador,String)
            End If
            If (Nif_Presentandor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif_Presentandor")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Nif_Presentandor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Agencia_Receptora,Decimal)
            If (Nombre_Ordenante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Ordenante")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Nombre_Ordenante,String)
            End If
            If (Nif_Ordenante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif_Ordenante")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Nif_Ordenante,String)
            End If
            If (Cta_Bancaria_Ingreso Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Bancaria_Ingreso")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Cta_Bancaria_Ingreso,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Sufijo_Facturacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Forma_De_Pago,Decimal)
            If (Disenyo_Recibos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Recibos")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Disenyo_Recibos,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Terminal,Decimal)
            If (BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BIC")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(BIC,String)
            End If
            If (Cuenta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_IBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Cuenta_IBAN,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Tipo_Mandato,Decimal)
            If (Codigo_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Pais")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Codigo_Pais,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Persona_Juridica_Fisica,Decimal)
            If (Disenyo_RecibosSEPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_RecibosSEPA")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Disenyo_RecibosSEPA,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Codigo,Decimal)
            If (Original_Nombre_Presentador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Presentador")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Nombre_Presentador,String)
            End If
            If (Original_Nif_Presentandor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif_Presentandor")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Nif_Presentandor,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Agencia_Receptora,Decimal)
            If (Original_Nombre_Ordenante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Ordenante")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Nombre_Ordenante,String)
            End If
            If (Original_Nif_Ordenante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif_Ordenante")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Nif_Ordenante,String)
            End If
            If (Original_Cta_Bancaria_Ingreso Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Bancaria_Ingreso")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Cta_Bancaria_Ingreso,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Sufijo_Facturacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Forma_De_Pago,Decimal)
            If (Original_Disenyo_Recibos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Recibos")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Disenyo_Recibos,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Terminal,Decimal)
            If (Original_BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BIC")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_BIC,String)
            End If
            If (Original_Cuenta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_IBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Cuenta_IBAN,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Tipo_Mandato,Decimal)
            If (Original_Codigo_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Pais")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Codigo_Pais,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Persona_Juridica_Fisica,Decimal)
            If (Original_Disenyo_RecibosSEPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_RecibosSEPA")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Disenyo_RecibosSEPA,String)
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
        Public Overloads Overridable Function Update(ByVal Nombre_Presentador As String, ByVal Nif_Presentandor As String, ByVal Agencia_Receptora As Decimal, ByVal Nombre_Ordenante As String, ByVal Nif_Ordenante As String, ByVal Cta_Bancaria_Ingreso As String, ByVal Sufijo_Facturacion As Decimal, ByVal Forma_De_Pago As Decimal, ByVal Disenyo_Recibos As String, ByVal Terminal As Decimal, ByVal BIC As String, ByVal Cuenta_IBAN As String, ByVal Tipo_Mandato As Decimal, ByVal Codigo_Pais As String, ByVal Persona_Juridica_Fisica As Decimal, ByVal Disenyo_RecibosSEPA As String, ByVal Original_Codigo As Decimal, ByVal Original_Nombre_Presentador As String, ByVal Original_Nif_Presentandor As String, ByVal Original_Agencia_Receptora As Decimal, ByVal Original_Nombre_Ordenante As String, ByVal Original_Nif_Ordenante As String, ByVal Original_Cta_Bancaria_Ingreso As String, ByVal Original_Sufijo_Facturacion As Decimal, ByVal Original_Forma_De_Pago As Decimal, ByVal Original_Disenyo_Recibos As String, ByVal Original_Terminal As Decimal, ByVal Original_BIC As String, ByVal Original_Cuenta_IBAN As String, ByVal Original_Tipo_Mandato As Decimal, ByVal Original_Codigo_Pais As String, ByVal Original_Persona_Juridica_Fisica As Decimal, ByVal Original_Disenyo_RecibosSEPA As String) As Integer
            Return Me.Update(Original_Codigo, Nombre_Presentador, Nif_Presentandor, Agencia_Receptora, Nombre_Ordenante, Nif_Ordenante, Cta_Bancaria_Ingreso, Sufijo_Facturacion, Forma_De_Pago, Disenyo_Recibos, Terminal, BIC, Cuenta_IBAN, Tipo_Mandato, Codigo_Pais, Persona_Juridica_Fisica, Disenyo_RecibosSEPA, Original_Codigo, Original_Nombre_Presentador, Original_Nif_Presentandor, Original_Agencia_Receptora, Original_Nombre_Ordenante, Original_Nif_Ordenante, Original_Cta_Bancaria_Ingreso, Original_Sufijo_Facturacion, Original_Forma_De_Pago, Original_Disenyo_Recibos, Original_Terminal, Original_BIC, Original_Cuenta_IBAN, Original_Tipo_Mandato, Original_Codigo_Pais, Original_Persona_Juridica_Fisica, Original_Disenyo_RecibosSEPA)
        End Function
    End Class
    
End Namespace
