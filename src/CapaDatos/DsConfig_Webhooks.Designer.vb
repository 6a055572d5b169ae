Option Strict Off
Option Explicit On

' The typed DataSet DsConfig_Webhooks: the webhooks of a configuration, their events and the events'
' parameters (App's WebhooksConfigForm binds them; CapaDatosProcesos's WebhookSender holds one).
Partial Public Class DsConfig_Webhooks
    Inherits Global.System.Data.DataSet

    Private tableConfig_Webhooks As Config_WebhooksDataTable
    Private tableWebhooks As WebhooksDataTable
    Private tableWebhooks_Eventos As Webhooks_EventosDataTable
    Private tableWebhook_Parametros As Webhook_ParametrosDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_Webhooks() As Config_WebhooksDataTable
        Get
            Return Me.tableConfig_Webhooks
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Webhooks() As WebhooksDataTable
        Get
            Return Me.tableWebhooks
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Webhooks_Eventos() As Webhooks_EventosDataTable
        Get
            Return Me.tableWebhooks_Eventos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Webhook_Parametros() As Webhook_ParametrosDataTable
        Get
            Return Me.tableWebhook_Parametros
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfig_Webhooks = CType(MyBase.Clone,DsConfig_Webhooks)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Webhooks = CType(MyBase.Tables("Config_Webhooks"),Config_WebhooksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Webhooks) Is Nothing) Then
                Me.tableConfig_Webhooks.InitVars
            End If
        End If
        Me.tableWebhooks = CType(MyBase.Tables("Webhooks"),WebhooksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWebhooks) Is Nothing) Then
                Me.tableWebhooks.InitVars
            End If
        End If
        Me.tableWebhooks_Eventos = CType(MyBase.Tables("Webhooks_Eventos"),Webhooks_EventosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWebhooks_Eventos) Is Nothing) Then
                Me.tableWebhooks_Eventos.InitVars
            End If
        End If
        Me.tableWebhook_Parametros = CType(MyBase.Tables("Webhook_Parametros"),Webhook_ParametrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWebhook_Parametros) Is Nothing) Then
                Me.tableWebhook_Parametros.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfig_Webhooks"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfig_Webhooks.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Webhooks = New Config_WebhooksDataTable()
        MyBase.Tables.Add(Me.tableConfig_Webhooks)
        Me.tableWebhooks = New WebhooksDataTable()
        MyBase.Tables.Add(Me.tableWebhooks)
        Me.tableWebhooks_Eventos = New Webhooks_EventosDataTable()
        MyBase.Tables.Add(Me.tableWebhooks_Eventos)
        Me.tableWebhook_Parametros = New Webhook_ParametrosDataTable()
        MyBase.Tables.Add(Me.tableWebhook_Parametros)
        MyBase.Relations.Add(New Global.System.Data.DataRelation("Webhooks_Config_Webhooks", New Global.System.Data.DataColumn() {Me.tableConfig_Webhooks.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableWebhooks.CodigoColumn}, false))
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_Webhooks_Webhooks_Eventos", New Global.System.Data.DataColumn() {Me.tableWebhooks.CodigoColumn, Me.tableWebhooks.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableWebhooks_Eventos.CodigoColumn, Me.tableWebhooks_Eventos.Linea_WebhookColumn}, false))
        MyBase.Relations.Add(New Global.System.Data.DataRelation("Webhooks_Eventos_Webhook_Parametros", New Global.System.Data.DataColumn() {Me.tableWebhooks_Eventos.CodigoColumn, Me.tableWebhooks_Eventos.Linea_WebhookColumn, Me.tableWebhooks_Eventos.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableWebhook_Parametros.CodigoColumn, Me.tableWebhook_Parametros.Linea_WebhookColumn, Me.tableWebhook_Parametros.Linea_EventoColumn}, false))
    End Sub

    Public Delegate Sub Config_WebhooksRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_WebhooksRowChangeEvent)

    Public Delegate Sub WebhooksRowChangeEventHandler(ByVal sender As Object, ByVal e As WebhooksRowChangeEvent)

    Public Delegate Sub Webhooks_EventosRowChangeEventHandler(ByVal sender As Object, ByVal e As Webhooks_EventosRowChangeEvent)

    Public Delegate Sub Webhook_ParametrosRowChangeEventHandler(ByVal sender As Object, ByVal e As Webhook_ParametrosRowChangeEvent)

    Partial Public Class Config_WebhooksDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_WebhooksRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Webhooks"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_WebhooksRow
            Get
                Return CType(Me.Rows(index),Config_WebhooksRow)
            End Get
        End Property

        Public Event Config_WebhooksRowChanging As Config_WebhooksRowChangeEventHandler

        Public Event Config_WebhooksRowChanged As Config_WebhooksRowChangeEventHandler

        Public Event Config_WebhooksRowDeleting As Config_WebhooksRowChangeEventHandler

        Public Event Config_WebhooksRowDeleted As Config_WebhooksRowChangeEventHandler

        Public Overloads Sub AddConfig_WebhooksRow(ByVal row As Config_WebhooksRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_WebhooksRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As Config_WebhooksRow
            Dim rowConfig_WebhooksRow As Config_WebhooksRow = CType(Me.NewRow,Config_WebhooksRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowConfig_WebhooksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_WebhooksRow)
            Return rowConfig_WebhooksRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_WebhooksRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_WebhooksRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_WebhooksDataTable = CType(MyBase.Clone,Config_WebhooksDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_WebhooksDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_WebhooksRow() As Config_WebhooksRow
            Return CType(Me.NewRow,Config_WebhooksRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_WebhooksRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_WebhooksRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_WebhooksRowChanged(Me, New Config_WebhooksRowChangeEvent(CType(e.Row,Config_WebhooksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_WebhooksRowChanging(Me, New Config_WebhooksRowChangeEvent(CType(e.Row,Config_WebhooksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_WebhooksRowDeleted(Me, New Config_WebhooksRowChangeEvent(CType(e.Row,Config_WebhooksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_WebhooksRowDeleting(Me, New Config_WebhooksRowChangeEvent(CType(e.Row,Config_WebhooksRow), e.Action))
        End Sub

        Public Sub RemoveConfig_WebhooksRow(ByVal row As Config_WebhooksRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_WebhooksRow
        Inherits Global.System.Data.DataRow
        Private tableConfig_Webhooks As Config_WebhooksDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Webhooks = CType(Me.Table,Config_WebhooksDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Webhooks.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Webhooks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Webhooks.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Webhooks.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableConfig_Webhooks.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Webhooks.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_Webhooks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Webhooks.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Webhooks.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableConfig_Webhooks.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Config_WebhooksRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Config_WebhooksRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_WebhooksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_WebhooksRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class WebhooksDataTable
        Inherits Global.System.Data.TypedTableBase(Of WebhooksRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnUrl As Global.System.Data.DataColumn
        Private columnActivo As Global.System.Data.DataColumn
        Private columnTipoExportacion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Webhooks"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrl
            End Get
        End Property

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        Public ReadOnly Property TipoExportacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoExportacion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As WebhooksRow
            Get
                Return CType(Me.Rows(index),WebhooksRow)
            End Get
        End Property

        Public Event WebhooksRowChanging As WebhooksRowChangeEventHandler

        Public Event WebhooksRowChanged As WebhooksRowChangeEventHandler

        Public Event WebhooksRowDeleting As WebhooksRowChangeEventHandler

        Public Event WebhooksRowDeleted As WebhooksRowChangeEventHandler

        Public Overloads Sub AddWebhooksRow(ByVal row As WebhooksRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddWebhooksRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Descripcion As String, ByVal Url As String, ByVal Activo As Boolean, ByVal TipoExportacion As Decimal) As WebhooksRow
            Dim rowWebhooksRow As WebhooksRow = CType(Me.NewRow,WebhooksRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Descripcion, Url, Activo, TipoExportacion}
            rowWebhooksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWebhooksRow)
            Return rowWebhooksRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As WebhooksRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),WebhooksRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WebhooksDataTable = CType(MyBase.Clone,WebhooksDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WebhooksDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUrl = MyBase.Columns("Url")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnTipoExportacion = MyBase.Columns("TipoExportacion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUrl = New Global.System.Data.DataColumn("Url", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrl)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnTipoExportacion = New Global.System.Data.DataColumn("TipoExportacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoExportacion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewWebhooksRow() As WebhooksRow
            Return CType(Me.NewRow,WebhooksRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WebhooksRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WebhooksRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent WebhooksRowChanged(Me, New WebhooksRowChangeEvent(CType(e.Row,WebhooksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent WebhooksRowChanging(Me, New WebhooksRowChangeEvent(CType(e.Row,WebhooksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent WebhooksRowDeleted(Me, New WebhooksRowChangeEvent(CType(e.Row,WebhooksRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent WebhooksRowDeleting(Me, New WebhooksRowChangeEvent(CType(e.Row,WebhooksRow), e.Action))
        End Sub

        Public Sub RemoveWebhooksRow(ByVal row As WebhooksRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class WebhooksRow
        Inherits Global.System.Data.DataRow
        Private tableWebhooks As WebhooksDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWebhooks = CType(Me.Table,WebhooksDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Webhooks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableWebhooks.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Webhooks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableWebhooks.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Webhooks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableWebhooks.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Url() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks.UrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Url' in table 'Webhooks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks.UrlColumn) = value
            End Set
        End Property

        Public Function IsUrlNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks.UrlColumn)
        End Function

        Public Sub SetUrlNull()
            Me(Me.tableWebhooks.UrlColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'Webhooks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks.ActivoColumn) = value
            End Set
        End Property

        Public Function IsActivoNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks.ActivoColumn)
        End Function

        Public Sub SetActivoNull()
            Me(Me.tableWebhooks.ActivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property TipoExportacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks.TipoExportacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoExportacion' in table 'Webhooks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks.TipoExportacionColumn) = value
            End Set
        End Property

        Public Function IsTipoExportacionNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks.TipoExportacionColumn)
        End Function

        Public Sub SetTipoExportacionNull()
            Me(Me.tableWebhooks.TipoExportacionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class WebhooksRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As WebhooksRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As WebhooksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As WebhooksRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Webhooks_EventosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Webhooks_EventosRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea_Webhook As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnActivo As Global.System.Data.DataColumn
        Private columnIdEvento As Global.System.Data.DataColumn
        Private columnMetodoEnvio As Global.System.Data.DataColumn
        Private columnPath As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Webhooks_Eventos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property Linea_WebhookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Webhook
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        Public ReadOnly Property IdEventoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEvento
            End Get
        End Property

        Public ReadOnly Property MetodoEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetodoEnvio
            End Get
        End Property

        Public ReadOnly Property PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPath
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Webhooks_EventosRow
            Get
                Return CType(Me.Rows(index),Webhooks_EventosRow)
            End Get
        End Property

        Public Event Webhooks_EventosRowChanging As Webhooks_EventosRowChangeEventHandler

        Public Event Webhooks_EventosRowChanged As Webhooks_EventosRowChangeEventHandler

        Public Event Webhooks_EventosRowDeleting As Webhooks_EventosRowChangeEventHandler

        Public Event Webhooks_EventosRowDeleted As Webhooks_EventosRowChangeEventHandler

        Public Overloads Sub AddWebhooks_EventosRow(ByVal row As Webhooks_EventosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddWebhooks_EventosRow(ByVal Codigo As Decimal, ByVal Linea_Webhook As Decimal, ByVal Linea As Decimal, ByVal Activo As Boolean, ByVal IdEvento As Decimal, ByVal MetodoEnvio As Decimal, ByVal Path As String) As Webhooks_EventosRow
            Dim rowWebhooks_EventosRow As Webhooks_EventosRow = CType(Me.NewRow,Webhooks_EventosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea_Webhook, Linea, Activo, IdEvento, MetodoEnvio, Path}
            rowWebhooks_EventosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWebhooks_EventosRow)
            Return rowWebhooks_EventosRow
        End Function

        Public Function FindByCodigoLinea_WebhookLinea(ByVal Codigo As Decimal, ByVal Linea_Webhook As Decimal, ByVal Linea As Decimal) As Webhooks_EventosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea_Webhook, Linea}),Webhooks_EventosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Webhooks_EventosDataTable = CType(MyBase.Clone,Webhooks_EventosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Webhooks_EventosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea_Webhook = MyBase.Columns("Linea_Webhook")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnIdEvento = MyBase.Columns("IdEvento")
            Me.columnMetodoEnvio = MyBase.Columns("MetodoEnvio")
            Me.columnPath = MyBase.Columns("Path")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea_Webhook = New Global.System.Data.DataColumn("Linea_Webhook", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Webhook)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnIdEvento = New Global.System.Data.DataColumn("IdEvento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEvento)
            Me.columnMetodoEnvio = New Global.System.Data.DataColumn("MetodoEnvio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetodoEnvio)
            Me.columnPath = New Global.System.Data.DataColumn("Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPath)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea_Webhook, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea_Webhook.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewWebhooks_EventosRow() As Webhooks_EventosRow
            Return CType(Me.NewRow,Webhooks_EventosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Webhooks_EventosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Webhooks_EventosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Webhooks_EventosRowChanged(Me, New Webhooks_EventosRowChangeEvent(CType(e.Row,Webhooks_EventosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Webhooks_EventosRowChanging(Me, New Webhooks_EventosRowChangeEvent(CType(e.Row,Webhooks_EventosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Webhooks_EventosRowDeleted(Me, New Webhooks_EventosRowChangeEvent(CType(e.Row,Webhooks_EventosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Webhooks_EventosRowDeleting(Me, New Webhooks_EventosRowChangeEvent(CType(e.Row,Webhooks_EventosRow), e.Action))
        End Sub

        Public Sub RemoveWebhooks_EventosRow(ByVal row As Webhooks_EventosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Webhooks_EventosRow
        Inherits Global.System.Data.DataRow
        Private tableWebhooks_Eventos As Webhooks_EventosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWebhooks_Eventos = CType(Me.Table,Webhooks_EventosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks_Eventos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Webhooks_Eventos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks_Eventos.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks_Eventos.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableWebhooks_Eventos.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea_Webhook() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks_Eventos.Linea_WebhookColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Webhook' in table 'Webhooks_Eventos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks_Eventos.Linea_WebhookColumn) = value
            End Set
        End Property

        Public Function IsLinea_WebhookNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks_Eventos.Linea_WebhookColumn)
        End Function

        Public Sub SetLinea_WebhookNull()
            Me(Me.tableWebhooks_Eventos.Linea_WebhookColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks_Eventos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Webhooks_Eventos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks_Eventos.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks_Eventos.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableWebhooks_Eventos.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks_Eventos.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'Webhooks_Eventos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks_Eventos.ActivoColumn) = value
            End Set
        End Property

        Public Function IsActivoNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks_Eventos.ActivoColumn)
        End Function

        Public Sub SetActivoNull()
            Me(Me.tableWebhooks_Eventos.ActivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property IdEvento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks_Eventos.IdEventoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdEvento' in table 'Webhooks_Eventos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks_Eventos.IdEventoColumn) = value
            End Set
        End Property

        Public Function IsIdEventoNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks_Eventos.IdEventoColumn)
        End Function

        Public Sub SetIdEventoNull()
            Me(Me.tableWebhooks_Eventos.IdEventoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property MetodoEnvio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks_Eventos.MetodoEnvioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetodoEnvio' in table 'Webhooks_Eventos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks_Eventos.MetodoEnvioColumn) = value
            End Set
        End Property

        Public Function IsMetodoEnvioNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks_Eventos.MetodoEnvioColumn)
        End Function

        Public Sub SetMetodoEnvioNull()
            Me(Me.tableWebhooks_Eventos.MetodoEnvioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebhooks_Eventos.PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Path' in table 'Webhooks_Eventos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhooks_Eventos.PathColumn) = value
            End Set
        End Property

        Public Function IsPathNull() As Boolean
            Return Me.IsNull(Me.tableWebhooks_Eventos.PathColumn)
        End Function

        Public Sub SetPathNull()
            Me(Me.tableWebhooks_Eventos.PathColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Webhooks_EventosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Webhooks_EventosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Webhooks_EventosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Webhooks_EventosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Webhook_ParametrosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Webhook_ParametrosRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea_Webhook As Global.System.Data.DataColumn
        Private columnLinea_Evento As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnActivo As Global.System.Data.DataColumn
        Private columnClave As Global.System.Data.DataColumn
        Private columnValor As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Webhook_Parametros"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property Linea_WebhookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Webhook
            End Get
        End Property

        Public ReadOnly Property Linea_EventoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Evento
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        Public ReadOnly Property ClaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClave
            End Get
        End Property

        Public ReadOnly Property ValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Webhook_ParametrosRow
            Get
                Return CType(Me.Rows(index),Webhook_ParametrosRow)
            End Get
        End Property

        Public Event Webhook_ParametrosRowChanging As Webhook_ParametrosRowChangeEventHandler

        Public Event Webhook_ParametrosRowChanged As Webhook_ParametrosRowChangeEventHandler

        Public Event Webhook_ParametrosRowDeleting As Webhook_ParametrosRowChangeEventHandler

        Public Event Webhook_ParametrosRowDeleted As Webhook_ParametrosRowChangeEventHandler

        Public Overloads Sub AddWebhook_ParametrosRow(ByVal row As Webhook_ParametrosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddWebhook_ParametrosRow(ByVal Codigo As Decimal, ByVal Linea_Webhook As Decimal, ByVal Linea_Evento As Decimal, ByVal Linea As Decimal, ByVal Activo As Boolean, ByVal Clave As String, ByVal Valor As String) As Webhook_ParametrosRow
            Dim rowWebhook_ParametrosRow As Webhook_ParametrosRow = CType(Me.NewRow,Webhook_ParametrosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea_Webhook, Linea_Evento, Linea, Activo, Clave, Valor}
            rowWebhook_ParametrosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWebhook_ParametrosRow)
            Return rowWebhook_ParametrosRow
        End Function

        Public Function FindByCodigoLinea_WebhookLinea_EventoLinea(ByVal Codigo As Decimal, ByVal Linea_Webhook As Decimal, ByVal Linea_Evento As Decimal, ByVal Linea As Decimal) As Webhook_ParametrosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea_Webhook, Linea_Evento, Linea}),Webhook_ParametrosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Webhook_ParametrosDataTable = CType(MyBase.Clone,Webhook_ParametrosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Webhook_ParametrosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea_Webhook = MyBase.Columns("Linea_Webhook")
            Me.columnLinea_Evento = MyBase.Columns("Linea_Evento")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnClave = MyBase.Columns("Clave")
            Me.columnValor = MyBase.Columns("Valor")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea_Webhook = New Global.System.Data.DataColumn("Linea_Webhook", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Webhook)
            Me.columnLinea_Evento = New Global.System.Data.DataColumn("Linea_Evento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Evento)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnClave = New Global.System.Data.DataColumn("Clave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClave)
            Me.columnValor = New Global.System.Data.DataColumn("Valor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea_Webhook, Me.columnLinea_Evento, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea_Webhook.AllowDBNull = false
            Me.columnLinea_Evento.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewWebhook_ParametrosRow() As Webhook_ParametrosRow
            Return CType(Me.NewRow,Webhook_ParametrosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Webhook_ParametrosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Webhook_ParametrosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Webhook_ParametrosRowChanged(Me, New Webhook_ParametrosRowChangeEvent(CType(e.Row,Webhook_ParametrosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Webhook_ParametrosRowChanging(Me, New Webhook_ParametrosRowChangeEvent(CType(e.Row,Webhook_ParametrosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Webhook_ParametrosRowDeleted(Me, New Webhook_ParametrosRowChangeEvent(CType(e.Row,Webhook_ParametrosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Webhook_ParametrosRowDeleting(Me, New Webhook_ParametrosRowChangeEvent(CType(e.Row,Webhook_ParametrosRow), e.Action))
        End Sub

        Public Sub RemoveWebhook_ParametrosRow(ByVal row As Webhook_ParametrosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Webhook_ParametrosRow
        Inherits Global.System.Data.DataRow
        Private tableWebhook_Parametros As Webhook_ParametrosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWebhook_Parametros = CType(Me.Table,Webhook_ParametrosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhook_Parametros.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Webhook_Parametros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhook_Parametros.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableWebhook_Parametros.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableWebhook_Parametros.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea_Webhook() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhook_Parametros.Linea_WebhookColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Webhook' in table 'Webhook_Parametros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhook_Parametros.Linea_WebhookColumn) = value
            End Set
        End Property

        Public Function IsLinea_WebhookNull() As Boolean
            Return Me.IsNull(Me.tableWebhook_Parametros.Linea_WebhookColumn)
        End Function

        Public Sub SetLinea_WebhookNull()
            Me(Me.tableWebhook_Parametros.Linea_WebhookColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea_Evento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhook_Parametros.Linea_EventoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea_Evento' in table 'Webhook_Parametros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhook_Parametros.Linea_EventoColumn) = value
            End Set
        End Property

        Public Function IsLinea_EventoNull() As Boolean
            Return Me.IsNull(Me.tableWebhook_Parametros.Linea_EventoColumn)
        End Function

        Public Sub SetLinea_EventoNull()
            Me(Me.tableWebhook_Parametros.Linea_EventoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableWebhook_Parametros.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Webhook_Parametros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhook_Parametros.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableWebhook_Parametros.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableWebhook_Parametros.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWebhook_Parametros.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'Webhook_Parametros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhook_Parametros.ActivoColumn) = value
            End Set
        End Property

        Public Function IsActivoNull() As Boolean
            Return Me.IsNull(Me.tableWebhook_Parametros.ActivoColumn)
        End Function

        Public Sub SetActivoNull()
            Me(Me.tableWebhook_Parametros.ActivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Clave() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebhook_Parametros.ClaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clave' in table 'Webhook_Parametros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhook_Parametros.ClaveColumn) = value
            End Set
        End Property

        Public Function IsClaveNull() As Boolean
            Return Me.IsNull(Me.tableWebhook_Parametros.ClaveColumn)
        End Function

        Public Sub SetClaveNull()
            Me(Me.tableWebhook_Parametros.ClaveColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Valor() As String
            Get
                Try 
                    Return CType(Me(Me.tableWebhook_Parametros.ValorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor' in table 'Webhook_Parametros' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWebhook_Parametros.ValorColumn) = value
            End Set
        End Property

        Public Function IsValorNull() As Boolean
            Return Me.IsNull(Me.tableWebhook_Parametros.ValorColumn)
        End Function

        Public Sub SetValorNull()
            Me(Me.tableWebhook_Parametros.ValorColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Webhook_ParametrosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Webhook_ParametrosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Webhook_ParametrosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Webhook_ParametrosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
