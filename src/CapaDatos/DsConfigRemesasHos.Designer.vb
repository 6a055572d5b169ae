Option Strict Off
Option Explicit On

' Typed DataSet DsConfigRemesasHos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigRemesasHos
    Inherits Global.System.Data.DataSet

    Private tableConfig_RemesasHos As Config_RemesasHosDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_RemesasHos() As Config_RemesasHosDataTable
        Get
            Return Me.tableConfig_RemesasHos
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigRemesasHos = CType(MyBase.Clone,DsConfigRemesasHos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_RemesasHos = CType(MyBase.Tables("Config_RemesasHos"),Config_RemesasHosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_RemesasHos) Is Nothing) Then
                Me.tableConfig_RemesasHos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigRemesasHos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigRemesasHos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_RemesasHos = New Config_RemesasHosDataTable()
        MyBase.Tables.Add(Me.tableConfig_RemesasHos)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_RemesasHosRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_RemesasHosRowChangeEvent)

    Partial Public Class Config_RemesasHosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_RemesasHosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNombre_Presentador As Global.System.Data.DataColumn

        Private columnNif_Presentandor As Global.System.Data.DataColumn

        Private columnAgencia_Receptora As Global.System.Data.DataColumn

        Private columnNombre_Ordenante As Global.System.Data.DataColumn

        Private columnNif_Ordenante As Global.System.Data.DataColumn

        Private columnCta_Bancaria_Ingreso As Global.System.Data.DataColumn

        Private columnSufijo_Facturacion As Global.System.Data.DataColumn

        Private columnForma_De_Pago As Global.System.Data.DataColumn

        Private columnDisenyo_Recibos As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnBIC As Global.System.Data.DataColumn

        Private columnCuenta_IBAN As Global.System.Data.DataColumn

        Private columnTipo_Mandato As Global.System.Data.DataColumn

        Private columnCodigo_Pais As Global.System.Data.DataColumn

        Private columnPersona_Juridica_Fisica As Global.System.Data.DataColumn

        Private columnDisenyo_RecibosSEPA As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_RemesasHos"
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

        Public ReadOnly Property Nombre_PresentadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Presentador
            End Get
        End Property

        Public ReadOnly Property Nif_PresentandorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif_Presentandor
            End Get
        End Property

        Public ReadOnly Property Agencia_ReceptoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgencia_Receptora
            End Get
        End Property

        Public ReadOnly Property Nombre_OrdenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Ordenante
            End Get
        End Property

        Public ReadOnly Property Nif_OrdenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif_Ordenante
            End Get
        End Property

        Public ReadOnly Property Cta_Bancaria_IngresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Bancaria_Ingreso
            End Get
        End Property

        Public ReadOnly Property Sufijo_FacturacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSufijo_Facturacion
            End Get
        End Property

        Public ReadOnly Property Forma_De_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_De_Pago
            End Get
        End Property

        Public ReadOnly Property Disenyo_RecibosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo_Recibos
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property

        Public ReadOnly Property Cuenta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_IBAN
            End Get
        End Property

        Public ReadOnly Property Tipo_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Mandato
            End Get
        End Property

        Public ReadOnly Property Codigo_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Pais
            End Get
        End Property

        Public ReadOnly Property Persona_Juridica_FisicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersona_Juridica_Fisica
            End Get
        End Property

        Public ReadOnly Property Disenyo_RecibosSEPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo_RecibosSEPA
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_RemesasHosRow
            Get
                Return CType(Me.Rows(index),Config_RemesasHosRow)
            End Get
        End Property

        Public Event Config_RemesasHosRowChanging As Config_RemesasHosRowChangeEventHandler

        Public Event Config_RemesasHosRowChanged As Config_RemesasHosRowChangeEventHandler

        Public Event Config_RemesasHosRowDeleting As Config_RemesasHosRowChangeEventHandler

        Public Event Config_RemesasHosRowDeleted As Config_RemesasHosRowChangeEventHandler

        Public Overloads Sub AddConfig_RemesasHosRow(ByVal row As Config_RemesasHosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_RemesasHosRow(ByVal Codigo As Decimal, ByVal Nombre_Presentador As String, ByVal Nif_Presentandor As String, ByVal Agencia_Receptora As Decimal, ByVal Nombre_Ordenante As String, ByVal Nif_Ordenante As String, ByVal Cta_Bancaria_Ingreso As String, ByVal Sufijo_Facturacion As Decimal, ByVal Forma_De_Pago As Decimal, ByVal Disenyo_Recibos As String, ByVal Terminal As Decimal, ByVal BIC As String, ByVal Cuenta_IBAN As String, ByVal Tipo_Mandato As Decimal, ByVal Codigo_Pais As String, ByVal Persona_Juridica_Fisica As Decimal, ByVal Disenyo_RecibosSEPA As String) As Config_RemesasHosRow
            Dim rowConfig_RemesasHosRow As Config_RemesasHosRow = CType(Me.NewRow,Config_RemesasHosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre_Presentador, Nif_Presentandor, Agencia_Receptora, Nombre_Ordenante, Nif_Ordenante, Cta_Bancaria_Ingreso, Sufijo_Facturacion, Forma_De_Pago, Disenyo_Recibos, Terminal, BIC, Cuenta_IBAN, Tipo_Mandato, Codigo_Pais, Persona_Juridica_Fisica, Disenyo_RecibosSEPA}
            rowConfig_RemesasHosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_RemesasHosRow)
            Return rowConfig_RemesasHosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_RemesasHosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_RemesasHosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_RemesasHosDataTable = CType(MyBase.Clone,Config_RemesasHosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_RemesasHosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre_Presentador = MyBase.Columns("Nombre_Presentador")
            Me.columnNif_Presentandor = MyBase.Columns("Nif_Presentandor")
            Me.columnAgencia_Receptora = MyBase.Columns("Agencia_Receptora")
            Me.columnNombre_Ordenante = MyBase.Columns("Nombre_Ordenante")
            Me.columnNif_Ordenante = MyBase.Columns("Nif_Ordenante")
            Me.columnCta_Bancaria_Ingreso = MyBase.Columns("Cta_Bancaria_Ingreso")
            Me.columnSufijo_Facturacion = MyBase.Columns("Sufijo_Facturacion")
            Me.columnForma_De_Pago = MyBase.Columns("Forma_De_Pago")
            Me.columnDisenyo_Recibos = MyBase.Columns("Disenyo_Recibos")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnCuenta_IBAN = MyBase.Columns("Cuenta_IBAN")
            Me.columnTipo_Mandato = MyBase.Columns("Tipo_Mandato")
            Me.columnCodigo_Pais = MyBase.Columns("Codigo_Pais")
            Me.columnPersona_Juridica_Fisica = MyBase.Columns("Persona_Juridica_Fisica")
            Me.columnDisenyo_RecibosSEPA = MyBase.Columns("Disenyo_RecibosSEPA")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre_Presentador = New Global.System.Data.DataColumn("Nombre_Presentador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Presentador)
            Me.columnNif_Presentandor = New Global.System.Data.DataColumn("Nif_Presentandor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif_Presentandor)
            Me.columnAgencia_Receptora = New Global.System.Data.DataColumn("Agencia_Receptora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgencia_Receptora)
            Me.columnNombre_Ordenante = New Global.System.Data.DataColumn("Nombre_Ordenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Ordenante)
            Me.columnNif_Ordenante = New Global.System.Data.DataColumn("Nif_Ordenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif_Ordenante)
            Me.columnCta_Bancaria_Ingreso = New Global.System.Data.DataColumn("Cta_Bancaria_Ingreso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Bancaria_Ingreso)
            Me.columnSufijo_Facturacion = New Global.System.Data.DataColumn("Sufijo_Facturacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSufijo_Facturacion)
            Me.columnForma_De_Pago = New Global.System.Data.DataColumn("Forma_De_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_De_Pago)
            Me.columnDisenyo_Recibos = New Global.System.Data.DataColumn("Disenyo_Recibos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyo_Recibos)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnCuenta_IBAN = New Global.System.Data.DataColumn("Cuenta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_IBAN)
            Me.columnTipo_Mandato = New Global.System.Data.DataColumn("Tipo_Mandato", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Mandato)
            Me.columnCodigo_Pais = New Global.System.Data.DataColumn("Codigo_Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Pais)
            Me.columnPersona_Juridica_Fisica = New Global.System.Data.DataColumn("Persona_Juridica_Fisica", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersona_Juridica_Fisica)
            Me.columnDisenyo_RecibosSEPA = New Global.System.Data.DataColumn("Disenyo_RecibosSEPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyo_RecibosSEPA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_RemesasHosRow() As Config_RemesasHosRow
            Return CType(Me.NewRow,Config_RemesasHosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_RemesasHosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_RemesasHosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_RemesasHosRowChanged(Me, New Config_RemesasHosRowChangeEvent(CType(e.Row,Config_RemesasHosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_RemesasHosRowChanging(Me, New Config_RemesasHosRowChangeEvent(CType(e.Row,Config_RemesasHosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_RemesasHosRowDeleted(Me, New Config_RemesasHosRowChangeEvent(CType(e.Row,Config_RemesasHosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_RemesasHosRowDeleting(Me, New Config_RemesasHosRowChangeEvent(CType(e.Row,Config_RemesasHosRow), e.Action))
        End Sub

        Public Sub RemoveConfig_RemesasHosRow(ByVal row As Config_RemesasHosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_RemesasHosRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_RemesasHos As Config_RemesasHosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_RemesasHos = CType(Me.Table,Config_RemesasHosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre_Presentador() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Nombre_PresentadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Presentador' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Nombre_PresentadorColumn) = value
            End Set
        End Property

        Public Property Nif_Presentandor() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Nif_PresentandorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif_Presentandor' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Nif_PresentandorColumn) = value
            End Set
        End Property

        Public Property Agencia_Receptora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Agencia_ReceptoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agencia_Receptora' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Agencia_ReceptoraColumn) = value
            End Set
        End Property

        Public Property Nombre_Ordenante() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Nombre_OrdenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Ordenante' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Nombre_OrdenanteColumn) = value
            End Set
        End Property

        Public Property Nif_Ordenante() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Nif_OrdenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif_Ordenante' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Nif_OrdenanteColumn) = value
            End Set
        End Property

        Public Property Cta_Bancaria_Ingreso() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Cta_Bancaria_IngresoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Bancaria_Ingreso' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Cta_Bancaria_IngresoColumn) = value
            End Set
        End Property

        Public Property Sufijo_Facturacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Sufijo_FacturacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sufijo_Facturacion' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Sufijo_FacturacionColumn) = value
            End Set
        End Property

        Public Property Forma_De_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Forma_De_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_De_Pago' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Forma_De_PagoColumn) = value
            End Set
        End Property

        Public Property Disenyo_Recibos() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Disenyo_RecibosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo_Recibos' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Disenyo_RecibosColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.TerminalColumn) = value
            End Set
        End Property

        Public Property BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIC' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.BICColumn) = value
            End Set
        End Property

        Public Property Cuenta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Cuenta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_IBAN' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Cuenta_IBANColumn) = value
            End Set
        End Property

        Public Property Tipo_Mandato() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Tipo_MandatoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Mandato' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Tipo_MandatoColumn) = value
            End Set
        End Property

        Public Property Codigo_Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Codigo_PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Pais' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Codigo_PaisColumn) = value
            End Set
        End Property

        Public Property Persona_Juridica_Fisica() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Persona_Juridica_FisicaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Persona_Juridica_Fisica' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Persona_Juridica_FisicaColumn) = value
            End Set
        End Property

        Public Property Disenyo_RecibosSEPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RemesasHos.Disenyo_RecibosSEPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo_RecibosSEPA' in table 'Config_RemesasHos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RemesasHos.Disenyo_RecibosSEPAColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_RemesasHos.TerminalColumn)
        End Function
    End Class

    Public Class Config_RemesasHosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_RemesasHosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_RemesasHosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_RemesasHosRow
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
