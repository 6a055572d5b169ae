Option Strict Off
Option Explicit On

' Typed DataSet DsConfig_Autofactura: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfig_Autofactura
    Inherits Global.System.Data.DataSet

    Private tableConfig_AutoFactura As Config_AutoFacturaDataTable

    Private tableConfig_AutoFactura_Terminales As Config_AutoFactura_TerminalesDataTable

    Private tableConsola_ErroresAutoFactura As Consola_ErroresAutoFacturaDataTable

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
    Public ReadOnly Property Config_AutoFactura() As Config_AutoFacturaDataTable
        Get
            Return Me.tableConfig_AutoFactura
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_AutoFactura_Terminales() As Config_AutoFactura_TerminalesDataTable
        Get
            Return Me.tableConfig_AutoFactura_Terminales
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Consola_ErroresAutoFactura() As Consola_ErroresAutoFacturaDataTable
        Get
            Return Me.tableConsola_ErroresAutoFactura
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
        Dim cln As DsConfig_Autofactura = CType(MyBase.Clone,DsConfig_Autofactura)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_AutoFactura = CType(MyBase.Tables("Config_AutoFactura"),Config_AutoFacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_AutoFactura) Is Nothing) Then
                Me.tableConfig_AutoFactura.InitVars
            End If
        End If
        Me.tableConfig_AutoFactura_Terminales = CType(MyBase.Tables("Config_AutoFactura_Terminales"),Config_AutoFactura_TerminalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_AutoFactura_Terminales) Is Nothing) Then
                Me.tableConfig_AutoFactura_Terminales.InitVars
            End If
        End If
        Me.tableConsola_ErroresAutoFactura = CType(MyBase.Tables("Consola_ErroresAutoFactura"),Consola_ErroresAutoFacturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConsola_ErroresAutoFactura) Is Nothing) Then
                Me.tableConsola_ErroresAutoFactura.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfig_Autofactura"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfig_Autofactura.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_AutoFactura = New Config_AutoFacturaDataTable()
        MyBase.Tables.Add(Me.tableConfig_AutoFactura)
        Me.tableConfig_AutoFactura_Terminales = New Config_AutoFactura_TerminalesDataTable()
        MyBase.Tables.Add(Me.tableConfig_AutoFactura_Terminales)
        Me.tableConsola_ErroresAutoFactura = New Consola_ErroresAutoFacturaDataTable()
        MyBase.Tables.Add(Me.tableConsola_ErroresAutoFactura)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_AutoFacturaRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_AutoFacturaRowChangeEvent)

    Public Delegate Sub Config_AutoFactura_TerminalesRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_AutoFactura_TerminalesRowChangeEvent)

    Public Delegate Sub Consola_ErroresAutoFacturaRowChangeEventHandler(ByVal sender As Object, ByVal e As Consola_ErroresAutoFacturaRowChangeEvent)

    Partial Public Class Config_AutoFacturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_AutoFacturaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLogo_Establecimiento As Global.System.Data.DataColumn

        Private columnNombre_Establecimiento As Global.System.Data.DataColumn

        Private columnCodigo_Config_Email As Global.System.Data.DataColumn

        Private columnNif_Empresa As Global.System.Data.DataColumn

        Private columnNumeroOrden As Global.System.Data.DataColumn

        Private columnIdentificador As Global.System.Data.DataColumn

        Private columnIntervalo_ConsultaWeb As Global.System.Data.DataColumn

        Private columnLiteral1 As Global.System.Data.DataColumn

        Private columnLiteral2 As Global.System.Data.DataColumn

        Private columnTerminal_Escucha As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_AutoFactura"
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

        Public ReadOnly Property Logo_EstablecimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo_Establecimiento
            End Get
        End Property

        Public ReadOnly Property Nombre_EstablecimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Establecimiento
            End Get
        End Property

        Public ReadOnly Property Codigo_Config_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Config_Email
            End Get
        End Property

        Public ReadOnly Property Nif_EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif_Empresa
            End Get
        End Property

        Public ReadOnly Property NumeroOrdenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroOrden
            End Get
        End Property

        Public ReadOnly Property IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificador
            End Get
        End Property

        Public ReadOnly Property Intervalo_ConsultaWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalo_ConsultaWeb
            End Get
        End Property

        Public ReadOnly Property Literal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiteral1
            End Get
        End Property

        Public ReadOnly Property Literal2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiteral2
            End Get
        End Property

        Public ReadOnly Property Terminal_EscuchaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Escucha
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_AutoFacturaRow
            Get
                Return CType(Me.Rows(index),Config_AutoFacturaRow)
            End Get
        End Property

        Public Event Config_AutoFacturaRowChanging As Config_AutoFacturaRowChangeEventHandler

        Public Event Config_AutoFacturaRowChanged As Config_AutoFacturaRowChangeEventHandler

        Public Event Config_AutoFacturaRowDeleting As Config_AutoFacturaRowChangeEventHandler

        Public Event Config_AutoFacturaRowDeleted As Config_AutoFacturaRowChangeEventHandler

        Public Overloads Sub AddConfig_AutoFacturaRow(ByVal row As Config_AutoFacturaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_AutoFacturaRow(ByVal Codigo As Decimal, ByVal Logo_Establecimiento As String, ByVal Nombre_Establecimiento As String, ByVal Codigo_Config_Email As Decimal, ByVal Nif_Empresa As String, ByVal NumeroOrden As Decimal, ByVal Identificador As String, ByVal Intervalo_ConsultaWeb As Decimal, ByVal Literal1 As String, ByVal Literal2 As String, ByVal Terminal_Escucha As Decimal) As Config_AutoFacturaRow
            Dim rowConfig_AutoFacturaRow As Config_AutoFacturaRow = CType(Me.NewRow,Config_AutoFacturaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Logo_Establecimiento, Nombre_Establecimiento, Codigo_Config_Email, Nif_Empresa, NumeroOrden, Identificador, Intervalo_ConsultaWeb, Literal1, Literal2, Terminal_Escucha}
            rowConfig_AutoFacturaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_AutoFacturaRow)
            Return rowConfig_AutoFacturaRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_AutoFacturaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_AutoFacturaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_AutoFacturaDataTable = CType(MyBase.Clone,Config_AutoFacturaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_AutoFacturaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLogo_Establecimiento = MyBase.Columns("Logo_Establecimiento")
            Me.columnNombre_Establecimiento = MyBase.Columns("Nombre_Establecimiento")
            Me.columnCodigo_Config_Email = MyBase.Columns("Codigo_Config_Email")
            Me.columnNif_Empresa = MyBase.Columns("Nif_Empresa")
            Me.columnNumeroOrden = MyBase.Columns("NumeroOrden")
            Me.columnIdentificador = MyBase.Columns("Identificador")
            Me.columnIntervalo_ConsultaWeb = MyBase.Columns("Intervalo_ConsultaWeb")
            Me.columnLiteral1 = MyBase.Columns("Literal1")
            Me.columnLiteral2 = MyBase.Columns("Literal2")
            Me.columnTerminal_Escucha = MyBase.Columns("Terminal_Escucha")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLogo_Establecimiento = New Global.System.Data.DataColumn("Logo_Establecimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo_Establecimiento)
            Me.columnNombre_Establecimiento = New Global.System.Data.DataColumn("Nombre_Establecimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Establecimiento)
            Me.columnCodigo_Config_Email = New Global.System.Data.DataColumn("Codigo_Config_Email", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Config_Email)
            Me.columnNif_Empresa = New Global.System.Data.DataColumn("Nif_Empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif_Empresa)
            Me.columnNumeroOrden = New Global.System.Data.DataColumn("NumeroOrden", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroOrden)
            Me.columnIdentificador = New Global.System.Data.DataColumn("Identificador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificador)
            Me.columnIntervalo_ConsultaWeb = New Global.System.Data.DataColumn("Intervalo_ConsultaWeb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntervalo_ConsultaWeb)
            Me.columnLiteral1 = New Global.System.Data.DataColumn("Literal1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiteral1)
            Me.columnLiteral2 = New Global.System.Data.DataColumn("Literal2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiteral2)
            Me.columnTerminal_Escucha = New Global.System.Data.DataColumn("Terminal_Escucha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Escucha)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_AutoFacturaRow() As Config_AutoFacturaRow
            Return CType(Me.NewRow,Config_AutoFacturaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_AutoFacturaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_AutoFacturaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_AutoFacturaRowChanged(Me, New Config_AutoFacturaRowChangeEvent(CType(e.Row,Config_AutoFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_AutoFacturaRowChanging(Me, New Config_AutoFacturaRowChangeEvent(CType(e.Row,Config_AutoFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_AutoFacturaRowDeleted(Me, New Config_AutoFacturaRowChangeEvent(CType(e.Row,Config_AutoFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_AutoFacturaRowDeleting(Me, New Config_AutoFacturaRowChangeEvent(CType(e.Row,Config_AutoFacturaRow), e.Action))
        End Sub

        Public Sub RemoveConfig_AutoFacturaRow(ByVal row As Config_AutoFacturaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_AutoFacturaRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_AutoFactura As Config_AutoFacturaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_AutoFactura = CType(Me.Table,Config_AutoFacturaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_AutoFactura.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_AutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_AutoFactura.CodigoColumn) = value
            End Set
        End Property

        Public Property Logo_Establecimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_AutoFactura.Logo_EstablecimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo_Establecimiento' in table 'Config_AutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_AutoFactura.Logo_EstablecimientoColumn) = value
            End Set
        End Property

        Public Property Nombre_Establecimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_AutoFactura.Nombre_EstablecimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Establecimiento' in table 'Config_AutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_AutoFactura.Nombre_EstablecimientoColumn) = value
            End Set
        End Property

        Public Property Codigo_Config_Email() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_AutoFactura.Codigo_Config_EmailColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Config_Email' in table 'Config_AutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_AutoFactura.Codigo_Config_EmailColumn) = value
            End Set
        End Property

        Public Property Nif_Empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_AutoFactura.Nif_EmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif_Empresa' in table 'Config_AutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_AutoFactura.Nif_EmpresaColumn) = value
            End Set
        End Property

        Public Property NumeroOrden() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_AutoFactura.NumeroOrdenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroOrden' in table 'Config_AutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_AutoFactura.NumeroOrdenColumn) = value
            End Set
        End Property

        Public Property Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_AutoFactura.IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Identificador' in table 'Config_AutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_AutoFactura.IdentificadorColumn) = value
            End Set
        End Property

        Public Property Intervalo_ConsultaWeb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_AutoFactura.Intervalo_ConsultaWebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Intervalo_ConsultaWeb' in table 'Config_AutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_AutoFactura.Intervalo_ConsultaWebColumn) = value
            End Set
        End Property

        Public Property Terminal_Escucha() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_AutoFactura.Terminal_EscuchaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Escucha' in table 'Config_AutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_AutoFactura.Terminal_EscuchaColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_AutoFacturaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_AutoFacturaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_AutoFacturaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_AutoFacturaRow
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

    Partial Public Class Config_AutoFactura_TerminalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_AutoFactura_TerminalesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSerie_FraSustitutivas As Global.System.Data.DataColumn

        Private columnDescSerie As Global.System.Data.DataColumn

        Private columnSerieOrigen As Global.System.Data.DataColumn

        Private columnDescSerieOrigen As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_AutoFactura_Terminales"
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

        Public ReadOnly Property Serie_FraSustitutivasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_FraSustitutivas
            End Get
        End Property

        Public ReadOnly Property DescSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescSerie
            End Get
        End Property

        Public ReadOnly Property SerieOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieOrigen
            End Get
        End Property

        Public ReadOnly Property DescSerieOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescSerieOrigen
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_AutoFactura_TerminalesRow
            Get
                Return CType(Me.Rows(index),Config_AutoFactura_TerminalesRow)
            End Get
        End Property

        Public Event Config_AutoFactura_TerminalesRowChanging As Config_AutoFactura_TerminalesRowChangeEventHandler

        Public Event Config_AutoFactura_TerminalesRowChanged As Config_AutoFactura_TerminalesRowChangeEventHandler

        Public Event Config_AutoFactura_TerminalesRowDeleting As Config_AutoFactura_TerminalesRowChangeEventHandler

        Public Event Config_AutoFactura_TerminalesRowDeleted As Config_AutoFactura_TerminalesRowChangeEventHandler

        Public Overloads Sub AddConfig_AutoFactura_TerminalesRow(ByVal row As Config_AutoFactura_TerminalesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_AutoFactura_TerminalesRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Serie_FraSustitutivas As String, ByVal DescSerie As String, ByVal SerieOrigen As String, ByVal DescSerieOrigen As String) As Config_AutoFactura_TerminalesRow
            Dim rowConfig_AutoFactura_TerminalesRow As Config_AutoFactura_TerminalesRow = CType(Me.NewRow,Config_AutoFactura_TerminalesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Serie_FraSustitutivas, DescSerie, SerieOrigen, DescSerieOrigen}
            rowConfig_AutoFactura_TerminalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_AutoFactura_TerminalesRow)
            Return rowConfig_AutoFactura_TerminalesRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Config_AutoFactura_TerminalesRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Config_AutoFactura_TerminalesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_AutoFactura_TerminalesDataTable = CType(MyBase.Clone,Config_AutoFactura_TerminalesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_AutoFactura_TerminalesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSerie_FraSustitutivas = MyBase.Columns("Serie_FraSustitutivas")
            Me.columnDescSerie = MyBase.Columns("DescSerie")
            Me.columnSerieOrigen = MyBase.Columns("SerieOrigen")
            Me.columnDescSerieOrigen = MyBase.Columns("DescSerieOrigen")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSerie_FraSustitutivas = New Global.System.Data.DataColumn("Serie_FraSustitutivas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_FraSustitutivas)
            Me.columnDescSerie = New Global.System.Data.DataColumn("DescSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescSerie)
            Me.columnSerieOrigen = New Global.System.Data.DataColumn("SerieOrigen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieOrigen)
            Me.columnDescSerieOrigen = New Global.System.Data.DataColumn("DescSerieOrigen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescSerieOrigen)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewConfig_AutoFactura_TerminalesRow() As Config_AutoFactura_TerminalesRow
            Return CType(Me.NewRow,Config_AutoFactura_TerminalesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_AutoFactura_TerminalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_AutoFactura_TerminalesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_AutoFactura_TerminalesRowChanged(Me, New Config_AutoFactura_TerminalesRowChangeEvent(CType(e.Row,Config_AutoFactura_TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_AutoFactura_TerminalesRowChanging(Me, New Config_AutoFactura_TerminalesRowChangeEvent(CType(e.Row,Config_AutoFactura_TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_AutoFactura_TerminalesRowDeleted(Me, New Config_AutoFactura_TerminalesRowChangeEvent(CType(e.Row,Config_AutoFactura_TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_AutoFactura_TerminalesRowDeleting(Me, New Config_AutoFactura_TerminalesRowChangeEvent(CType(e.Row,Config_AutoFactura_TerminalesRow), e.Action))
        End Sub

        Public Sub RemoveConfig_AutoFactura_TerminalesRow(ByVal row As Config_AutoFactura_TerminalesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_AutoFactura_TerminalesRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_AutoFactura_Terminales As Config_AutoFactura_TerminalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_AutoFactura_Terminales = CType(Me.Table,Config_AutoFactura_TerminalesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_AutoFactura_Terminales.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_AutoFactura_Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_AutoFactura_Terminales.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_AutoFactura_Terminales.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Config_AutoFactura_Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_AutoFactura_Terminales.LineaColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_AutoFactura_TerminalesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_AutoFactura_TerminalesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_AutoFactura_TerminalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_AutoFactura_TerminalesRow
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

    Partial Public Class Consola_ErroresAutoFacturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Consola_ErroresAutoFacturaRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombreApellido_RazonFiscal As Global.System.Data.DataColumn

        Private columnDireccion As Global.System.Data.DataColumn

        Private columnCodigoPostal As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnID_Pais As Global.System.Data.DataColumn

        Private columnID_TipoDocumento As Global.System.Data.DataColumn

        Private columnNIF As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnNombre_Fiscal_Largo As Global.System.Data.DataColumn

        Private columnFechaOperacion As Global.System.Data.DataColumn

        Private columnHoraOperacion As Global.System.Data.DataColumn

        Private columnDescripcionError As Global.System.Data.DataColumn

        Private columnSerieSustitutiva As Global.System.Data.DataColumn

        Private columnNumeroSustitutiva As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Consola_ErroresAutoFactura"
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

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property NombreApellido_RazonFiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreApellido_RazonFiscal
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property CodigoPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPostal
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property ID_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Pais
            End Get
        End Property

        Public ReadOnly Property ID_TipoDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_TipoDocumento
            End Get
        End Property

        Public ReadOnly Property NIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIF
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        Public ReadOnly Property Nombre_Fiscal_LargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal_Largo
            End Get
        End Property

        Public ReadOnly Property FechaOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaOperacion
            End Get
        End Property

        Public ReadOnly Property HoraOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraOperacion
            End Get
        End Property

        Public ReadOnly Property DescripcionErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionError
            End Get
        End Property

        Public ReadOnly Property SerieSustitutivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieSustitutiva
            End Get
        End Property

        Public ReadOnly Property NumeroSustitutivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroSustitutiva
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Consola_ErroresAutoFacturaRow
            Get
                Return CType(Me.Rows(index),Consola_ErroresAutoFacturaRow)
            End Get
        End Property

        Public Event Consola_ErroresAutoFacturaRowChanging As Consola_ErroresAutoFacturaRowChangeEventHandler

        Public Event Consola_ErroresAutoFacturaRowChanged As Consola_ErroresAutoFacturaRowChangeEventHandler

        Public Event Consola_ErroresAutoFacturaRowDeleting As Consola_ErroresAutoFacturaRowChangeEventHandler

        Public Event Consola_ErroresAutoFacturaRowDeleted As Consola_ErroresAutoFacturaRowChangeEventHandler

        Public Overloads Sub AddConsola_ErroresAutoFacturaRow(ByVal row As Consola_ErroresAutoFacturaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConsola_ErroresAutoFacturaRow(ByVal ID As Integer, ByVal Terminal As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Codigo_Cliente As Decimal, ByVal NombreApellido_RazonFiscal As String, ByVal Direccion As String, ByVal CodigoPostal As String, ByVal Poblacion As String, ByVal ID_Pais As Integer, ByVal ID_TipoDocumento As Decimal, ByVal NIF As String, ByVal Email As String, ByVal Nombre_Fiscal_Largo As String, ByVal FechaOperacion As Date, ByVal HoraOperacion As Date, ByVal DescripcionError As String, ByVal SerieSustitutiva As String, ByVal NumeroSustitutiva As Decimal) As Consola_ErroresAutoFacturaRow
            Dim rowConsola_ErroresAutoFacturaRow As Consola_ErroresAutoFacturaRow = CType(Me.NewRow,Consola_ErroresAutoFacturaRow)
            Dim columnValuesArray() As Object = New Object() {ID, Terminal, Serie, Numero, Codigo_Cliente, NombreApellido_RazonFiscal, Direccion, CodigoPostal, Poblacion, ID_Pais, ID_TipoDocumento, NIF, Email, Nombre_Fiscal_Largo, FechaOperacion, HoraOperacion, DescripcionError, SerieSustitutiva, NumeroSustitutiva}
            rowConsola_ErroresAutoFacturaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConsola_ErroresAutoFacturaRow)
            Return rowConsola_ErroresAutoFacturaRow
        End Function

        Public Function FindByID(ByVal ID As Integer) As Consola_ErroresAutoFacturaRow
            Return CType(Me.Rows.Find(New Object() {ID}),Consola_ErroresAutoFacturaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Consola_ErroresAutoFacturaDataTable = CType(MyBase.Clone,Consola_ErroresAutoFacturaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Consola_ErroresAutoFacturaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombreApellido_RazonFiscal = MyBase.Columns("NombreApellido_RazonFiscal")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodigoPostal = MyBase.Columns("CodigoPostal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnID_Pais = MyBase.Columns("ID_Pais")
            Me.columnID_TipoDocumento = MyBase.Columns("ID_TipoDocumento")
            Me.columnNIF = MyBase.Columns("NIF")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnNombre_Fiscal_Largo = MyBase.Columns("Nombre_Fiscal_Largo")
            Me.columnFechaOperacion = MyBase.Columns("FechaOperacion")
            Me.columnHoraOperacion = MyBase.Columns("HoraOperacion")
            Me.columnDescripcionError = MyBase.Columns("DescripcionError")
            Me.columnSerieSustitutiva = MyBase.Columns("SerieSustitutiva")
            Me.columnNumeroSustitutiva = MyBase.Columns("NumeroSustitutiva")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombreApellido_RazonFiscal = New Global.System.Data.DataColumn("NombreApellido_RazonFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreApellido_RazonFiscal)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodigoPostal = New Global.System.Data.DataColumn("CodigoPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPostal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnID_Pais = New Global.System.Data.DataColumn("ID_Pais", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Pais)
            Me.columnID_TipoDocumento = New Global.System.Data.DataColumn("ID_TipoDocumento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_TipoDocumento)
            Me.columnNIF = New Global.System.Data.DataColumn("NIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIF)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnNombre_Fiscal_Largo = New Global.System.Data.DataColumn("Nombre_Fiscal_Largo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal_Largo)
            Me.columnFechaOperacion = New Global.System.Data.DataColumn("FechaOperacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaOperacion)
            Me.columnHoraOperacion = New Global.System.Data.DataColumn("HoraOperacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraOperacion)
            Me.columnDescripcionError = New Global.System.Data.DataColumn("DescripcionError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionError)
            Me.columnSerieSustitutiva = New Global.System.Data.DataColumn("SerieSustitutiva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieSustitutiva)
            Me.columnNumeroSustitutiva = New Global.System.Data.DataColumn("NumeroSustitutiva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroSustitutiva)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
        End Sub

        Public Function NewConsola_ErroresAutoFacturaRow() As Consola_ErroresAutoFacturaRow
            Return CType(Me.NewRow,Consola_ErroresAutoFacturaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Consola_ErroresAutoFacturaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Consola_ErroresAutoFacturaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Consola_ErroresAutoFacturaRowChanged(Me, New Consola_ErroresAutoFacturaRowChangeEvent(CType(e.Row,Consola_ErroresAutoFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Consola_ErroresAutoFacturaRowChanging(Me, New Consola_ErroresAutoFacturaRowChangeEvent(CType(e.Row,Consola_ErroresAutoFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Consola_ErroresAutoFacturaRowDeleted(Me, New Consola_ErroresAutoFacturaRowChangeEvent(CType(e.Row,Consola_ErroresAutoFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Consola_ErroresAutoFacturaRowDeleting(Me, New Consola_ErroresAutoFacturaRowChangeEvent(CType(e.Row,Consola_ErroresAutoFacturaRow), e.Action))
        End Sub

        Public Sub RemoveConsola_ErroresAutoFacturaRow(ByVal row As Consola_ErroresAutoFacturaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Consola_ErroresAutoFacturaRow
        Inherits Global.System.Data.DataRow

        Private tableConsola_ErroresAutoFactura As Consola_ErroresAutoFacturaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConsola_ErroresAutoFactura = CType(Me.Table,Consola_ErroresAutoFacturaDataTable)
        End Sub

        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.IDColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.TerminalColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.NumeroColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.DireccionColumn) = value
            End Set
        End Property

        Public Property CodigoPostal() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.CodigoPostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoPostal' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.CodigoPostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.PoblacionColumn) = value
            End Set
        End Property

        Public Property NIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.NIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIF' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.NIFColumn) = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.EmailColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal_Largo() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.Nombre_Fiscal_LargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal_Largo' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.Nombre_Fiscal_LargoColumn) = value
            End Set
        End Property

        Public Property FechaOperacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.FechaOperacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaOperacion' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.FechaOperacionColumn) = value
            End Set
        End Property

        Public Property DescripcionError() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsola_ErroresAutoFactura.DescripcionErrorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionError' in table 'Consola_ErroresAutoFactura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsola_ErroresAutoFactura.DescripcionErrorColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConsola_ErroresAutoFactura.TerminalColumn)
        End Function

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableConsola_ErroresAutoFactura.PoblacionColumn)
        End Function
    End Class

    Public Class Consola_ErroresAutoFacturaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Consola_ErroresAutoFacturaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Consola_ErroresAutoFacturaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Consola_ErroresAutoFacturaRow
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
