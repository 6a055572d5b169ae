Option Strict Off
Option Explicit On

' Typed DataSet DsConfigPGCGestion: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigPGCGestion
    Inherits Global.System.Data.DataSet

    Private tableConfig_PGC_Gestion As Config_PGC_GestionDataTable

    Private tableConfig_PGC_Ivas_Gestion As Config_PGC_Ivas_GestionDataTable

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
    Public ReadOnly Property Config_PGC_Gestion() As Config_PGC_GestionDataTable
        Get
            Return Me.tableConfig_PGC_Gestion
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_PGC_Ivas_Gestion() As Config_PGC_Ivas_GestionDataTable
        Get
            Return Me.tableConfig_PGC_Ivas_Gestion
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
        Dim cln As DsConfigPGCGestion = CType(MyBase.Clone,DsConfigPGCGestion)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_PGC_Gestion = CType(MyBase.Tables("Config_PGC_Gestion"),Config_PGC_GestionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_PGC_Gestion) Is Nothing) Then
                Me.tableConfig_PGC_Gestion.InitVars
            End If
        End If
        Me.tableConfig_PGC_Ivas_Gestion = CType(MyBase.Tables("Config_PGC_Ivas_Gestion"),Config_PGC_Ivas_GestionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_PGC_Ivas_Gestion) Is Nothing) Then
                Me.tableConfig_PGC_Ivas_Gestion.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigPGCGestion"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigPGCGestion.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_PGC_Gestion = New Config_PGC_GestionDataTable()
        MyBase.Tables.Add(Me.tableConfig_PGC_Gestion)
        Me.tableConfig_PGC_Ivas_Gestion = New Config_PGC_Ivas_GestionDataTable()
        MyBase.Tables.Add(Me.tableConfig_PGC_Ivas_Gestion)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_PGC_GestionRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_PGC_GestionRowChangeEvent)

    Public Delegate Sub Config_PGC_Ivas_GestionRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_PGC_Ivas_GestionRowChangeEvent)

    Partial Public Class Config_PGC_GestionDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_PGC_GestionRow)

        Private columnSerie As Global.System.Data.DataColumn

        Private columnCta_Ventas As Global.System.Data.DataColumn

        Private columnCta_Retencion_Fiscal As Global.System.Data.DataColumn

        Private columnCta_Retencion_Comercial As Global.System.Data.DataColumn

        Private columnSerie_Contaplus As Global.System.Data.DataColumn

        Private columnCod_Departamento As Global.System.Data.DataColumn

        Private columnProyecto As Global.System.Data.DataColumn

        Private columnAplicarCtaPorArticulo As Global.System.Data.DataColumn

        Private columnCodigoEmpresa As Global.System.Data.DataColumn

        Private columnCodigoCanal As Global.System.Data.DataColumn

        Private columnIdDelegacion As Global.System.Data.DataColumn

        Private columnCodigoProyecto As Global.System.Data.DataColumn

        Private columnCodigoDepartamento As Global.System.Data.DataColumn

        Private columnCodigoSeccion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_PGC_Gestion"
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

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Cta_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Ventas
            End Get
        End Property

        Public ReadOnly Property Cta_Retencion_FiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Retencion_Fiscal
            End Get
        End Property

        Public ReadOnly Property Cta_Retencion_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Retencion_Comercial
            End Get
        End Property

        Public ReadOnly Property Serie_ContaplusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Contaplus
            End Get
        End Property

        Public ReadOnly Property Cod_DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Departamento
            End Get
        End Property

        Public ReadOnly Property ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProyecto
            End Get
        End Property

        Public ReadOnly Property AplicarCtaPorArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarCtaPorArticulo
            End Get
        End Property

        Public ReadOnly Property CodigoEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoEmpresa
            End Get
        End Property

        Public ReadOnly Property CodigoCanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCanal
            End Get
        End Property

        Public ReadOnly Property IdDelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDelegacion
            End Get
        End Property

        Public ReadOnly Property CodigoProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoProyecto
            End Get
        End Property

        Public ReadOnly Property CodigoDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoDepartamento
            End Get
        End Property

        Public ReadOnly Property CodigoSeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoSeccion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_PGC_GestionRow
            Get
                Return CType(Me.Rows(index),Config_PGC_GestionRow)
            End Get
        End Property

        Public Event Config_PGC_GestionRowChanging As Config_PGC_GestionRowChangeEventHandler

        Public Event Config_PGC_GestionRowChanged As Config_PGC_GestionRowChangeEventHandler

        Public Event Config_PGC_GestionRowDeleting As Config_PGC_GestionRowChangeEventHandler

        Public Event Config_PGC_GestionRowDeleted As Config_PGC_GestionRowChangeEventHandler

        Public Overloads Sub AddConfig_PGC_GestionRow(ByVal row As Config_PGC_GestionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_PGC_GestionRow(ByVal Serie As String, ByVal Cta_Ventas As String, ByVal Cta_Retencion_Fiscal As String, ByVal Cta_Retencion_Comercial As String, ByVal Serie_Contaplus As String, ByVal Cod_Departamento As String, ByVal Proyecto As String, ByVal AplicarCtaPorArticulo As Boolean, ByVal CodigoEmpresa As Decimal, ByVal CodigoCanal As String, ByVal IdDelegacion As String, ByVal CodigoProyecto As String, ByVal CodigoDepartamento As String, ByVal CodigoSeccion As String) As Config_PGC_GestionRow
            Dim rowConfig_PGC_GestionRow As Config_PGC_GestionRow = CType(Me.NewRow,Config_PGC_GestionRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Cta_Ventas, Cta_Retencion_Fiscal, Cta_Retencion_Comercial, Serie_Contaplus, Cod_Departamento, Proyecto, AplicarCtaPorArticulo, CodigoEmpresa, CodigoCanal, IdDelegacion, CodigoProyecto, CodigoDepartamento, CodigoSeccion}
            rowConfig_PGC_GestionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_PGC_GestionRow)
            Return rowConfig_PGC_GestionRow
        End Function

        Public Function FindBySerie(ByVal Serie As String) As Config_PGC_GestionRow
            Return CType(Me.Rows.Find(New Object() {Serie}),Config_PGC_GestionRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_PGC_GestionDataTable = CType(MyBase.Clone,Config_PGC_GestionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_PGC_GestionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnCta_Ventas = MyBase.Columns("Cta_Ventas")
            Me.columnCta_Retencion_Fiscal = MyBase.Columns("Cta_Retencion_Fiscal")
            Me.columnCta_Retencion_Comercial = MyBase.Columns("Cta_Retencion_Comercial")
            Me.columnSerie_Contaplus = MyBase.Columns("Serie_Contaplus")
            Me.columnCod_Departamento = MyBase.Columns("Cod_Departamento")
            Me.columnProyecto = MyBase.Columns("Proyecto")
            Me.columnAplicarCtaPorArticulo = MyBase.Columns("AplicarCtaPorArticulo")
            Me.columnCodigoEmpresa = MyBase.Columns("CodigoEmpresa")
            Me.columnCodigoCanal = MyBase.Columns("CodigoCanal")
            Me.columnIdDelegacion = MyBase.Columns("IdDelegacion")
            Me.columnCodigoProyecto = MyBase.Columns("CodigoProyecto")
            Me.columnCodigoDepartamento = MyBase.Columns("CodigoDepartamento")
            Me.columnCodigoSeccion = MyBase.Columns("CodigoSeccion")
        End Sub

        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnCta_Ventas = New Global.System.Data.DataColumn("Cta_Ventas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Ventas)
            Me.columnCta_Retencion_Fiscal = New Global.System.Data.DataColumn("Cta_Retencion_Fiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Retencion_Fiscal)
            Me.columnCta_Retencion_Comercial = New Global.System.Data.DataColumn("Cta_Retencion_Comercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Retencion_Comercial)
            Me.columnSerie_Contaplus = New Global.System.Data.DataColumn("Serie_Contaplus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Contaplus)
            Me.columnCod_Departamento = New Global.System.Data.DataColumn("Cod_Departamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Departamento)
            Me.columnProyecto = New Global.System.Data.DataColumn("Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProyecto)
            Me.columnAplicarCtaPorArticulo = New Global.System.Data.DataColumn("AplicarCtaPorArticulo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarCtaPorArticulo)
            Me.columnCodigoEmpresa = New Global.System.Data.DataColumn("CodigoEmpresa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoEmpresa)
            Me.columnCodigoCanal = New Global.System.Data.DataColumn("CodigoCanal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCanal)
            Me.columnIdDelegacion = New Global.System.Data.DataColumn("IdDelegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDelegacion)
            Me.columnCodigoProyecto = New Global.System.Data.DataColumn("CodigoProyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoProyecto)
            Me.columnCodigoDepartamento = New Global.System.Data.DataColumn("CodigoDepartamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoDepartamento)
            Me.columnCodigoSeccion = New Global.System.Data.DataColumn("CodigoSeccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoSeccion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie}, true))
            Me.columnSerie.AllowDBNull = false
        End Sub

        Public Function NewConfig_PGC_GestionRow() As Config_PGC_GestionRow
            Return CType(Me.NewRow,Config_PGC_GestionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_PGC_GestionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_PGC_GestionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_PGC_GestionRowChanged(Me, New Config_PGC_GestionRowChangeEvent(CType(e.Row,Config_PGC_GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_PGC_GestionRowChanging(Me, New Config_PGC_GestionRowChangeEvent(CType(e.Row,Config_PGC_GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_PGC_GestionRowDeleted(Me, New Config_PGC_GestionRowChangeEvent(CType(e.Row,Config_PGC_GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_PGC_GestionRowDeleting(Me, New Config_PGC_GestionRowChangeEvent(CType(e.Row,Config_PGC_GestionRow), e.Action))
        End Sub

        Public Sub RemoveConfig_PGC_GestionRow(ByVal row As Config_PGC_GestionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_PGC_GestionRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_PGC_Gestion As Config_PGC_GestionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_PGC_Gestion = CType(Me.Table,Config_PGC_GestionDataTable)
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.SerieColumn) = value
            End Set
        End Property

        Public Property Cta_Ventas() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.Cta_VentasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Ventas' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.Cta_VentasColumn) = value
            End Set
        End Property

        Public Property Cta_Retencion_Fiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.Cta_Retencion_FiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Retencion_Fiscal' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.Cta_Retencion_FiscalColumn) = value
            End Set
        End Property

        Public Property Cta_Retencion_Comercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.Cta_Retencion_ComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Retencion_Comercial' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.Cta_Retencion_ComercialColumn) = value
            End Set
        End Property

        Public Property Serie_Contaplus() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.Serie_ContaplusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Contaplus' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.Serie_ContaplusColumn) = value
            End Set
        End Property

        Public Property Cod_Departamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.Cod_DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Departamento' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.Cod_DepartamentoColumn) = value
            End Set
        End Property

        Public Property Proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.ProyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proyecto' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.ProyectoColumn) = value
            End Set
        End Property

        Public Property AplicarCtaPorArticulo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.AplicarCtaPorArticuloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarCtaPorArticulo' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.AplicarCtaPorArticuloColumn) = value
            End Set
        End Property

        Public Property CodigoEmpresa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.CodigoEmpresaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoEmpresa' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.CodigoEmpresaColumn) = value
            End Set
        End Property

        Public Property CodigoCanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.CodigoCanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCanal' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.CodigoCanalColumn) = value
            End Set
        End Property

        Public Property IdDelegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.IdDelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdDelegacion' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.IdDelegacionColumn) = value
            End Set
        End Property

        Public Property CodigoProyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.CodigoProyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoProyecto' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.CodigoProyectoColumn) = value
            End Set
        End Property

        Public Property CodigoDepartamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.CodigoDepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoDepartamento' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.CodigoDepartamentoColumn) = value
            End Set
        End Property

        Public Property CodigoSeccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Gestion.CodigoSeccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoSeccion' in table 'Config_PGC_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Gestion.CodigoSeccionColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_PGC_GestionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_PGC_GestionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_PGC_GestionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_PGC_GestionRow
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

    Partial Public Class Config_PGC_Ivas_GestionDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_PGC_Ivas_GestionRow)

        Private columnSerie As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnIva As Global.System.Data.DataColumn

        Private columnRecargo As Global.System.Data.DataColumn

        Private columnCuenta_PGC_Ventas As Global.System.Data.DataColumn

        Private columnCuenta_PGC_Recargo_Ventas As Global.System.Data.DataColumn

        Private columnCuenta_PGC_Ventas_Iva_Con_Recargo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_PGC_Ivas_Gestion"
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

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property

        Public ReadOnly Property RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGC_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC_Ventas
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGC_Recargo_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC_Recargo_Ventas
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGC_Ventas_Iva_Con_RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC_Ventas_Iva_Con_Recargo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_PGC_Ivas_GestionRow
            Get
                Return CType(Me.Rows(index),Config_PGC_Ivas_GestionRow)
            End Get
        End Property

        Public Event Config_PGC_Ivas_GestionRowChanging As Config_PGC_Ivas_GestionRowChangeEventHandler

        Public Event Config_PGC_Ivas_GestionRowChanged As Config_PGC_Ivas_GestionRowChangeEventHandler

        Public Event Config_PGC_Ivas_GestionRowDeleting As Config_PGC_Ivas_GestionRowChangeEventHandler

        Public Event Config_PGC_Ivas_GestionRowDeleted As Config_PGC_Ivas_GestionRowChangeEventHandler

        Public Overloads Sub AddConfig_PGC_Ivas_GestionRow(ByVal row As Config_PGC_Ivas_GestionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_PGC_Ivas_GestionRow(ByVal Serie As String, ByVal Linea As Decimal, ByVal Iva As Decimal, ByVal Recargo As Decimal, ByVal Cuenta_PGC_Ventas As String, ByVal Cuenta_PGC_Recargo_Ventas As String, ByVal Cuenta_PGC_Ventas_Iva_Con_Recargo As String) As Config_PGC_Ivas_GestionRow
            Dim rowConfig_PGC_Ivas_GestionRow As Config_PGC_Ivas_GestionRow = CType(Me.NewRow,Config_PGC_Ivas_GestionRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Linea, Iva, Recargo, Cuenta_PGC_Ventas, Cuenta_PGC_Recargo_Ventas, Cuenta_PGC_Ventas_Iva_Con_Recargo}
            rowConfig_PGC_Ivas_GestionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_PGC_Ivas_GestionRow)
            Return rowConfig_PGC_Ivas_GestionRow
        End Function

        Public Function FindByLineaSerie(ByVal Linea As Decimal, ByVal Serie As String) As Config_PGC_Ivas_GestionRow
            Return CType(Me.Rows.Find(New Object() {Linea, Serie}),Config_PGC_Ivas_GestionRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_PGC_Ivas_GestionDataTable = CType(MyBase.Clone,Config_PGC_Ivas_GestionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_PGC_Ivas_GestionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnRecargo = MyBase.Columns("Recargo")
            Me.columnCuenta_PGC_Ventas = MyBase.Columns("Cuenta_PGC_Ventas")
            Me.columnCuenta_PGC_Recargo_Ventas = MyBase.Columns("Cuenta_PGC_Recargo_Ventas")
            Me.columnCuenta_PGC_Ventas_Iva_Con_Recargo = MyBase.Columns("Cuenta_PGC_Ventas_Iva_Con_Recargo")
        End Sub

        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnRecargo = New Global.System.Data.DataColumn("Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo)
            Me.columnCuenta_PGC_Ventas = New Global.System.Data.DataColumn("Cuenta_PGC_Ventas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Ventas)
            Me.columnCuenta_PGC_Recargo_Ventas = New Global.System.Data.DataColumn("Cuenta_PGC_Recargo_Ventas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Recargo_Ventas)
            Me.columnCuenta_PGC_Ventas_Iva_Con_Recargo = New Global.System.Data.DataColumn("Cuenta_PGC_Ventas_Iva_Con_Recargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Ventas_Iva_Con_Recargo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnSerie}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnSerie.AllowDBNull = false
        End Sub

        Public Function NewConfig_PGC_Ivas_GestionRow() As Config_PGC_Ivas_GestionRow
            Return CType(Me.NewRow,Config_PGC_Ivas_GestionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_PGC_Ivas_GestionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_PGC_Ivas_GestionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_PGC_Ivas_GestionRowChanged(Me, New Config_PGC_Ivas_GestionRowChangeEvent(CType(e.Row,Config_PGC_Ivas_GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_PGC_Ivas_GestionRowChanging(Me, New Config_PGC_Ivas_GestionRowChangeEvent(CType(e.Row,Config_PGC_Ivas_GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_PGC_Ivas_GestionRowDeleted(Me, New Config_PGC_Ivas_GestionRowChangeEvent(CType(e.Row,Config_PGC_Ivas_GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_PGC_Ivas_GestionRowDeleting(Me, New Config_PGC_Ivas_GestionRowChangeEvent(CType(e.Row,Config_PGC_Ivas_GestionRow), e.Action))
        End Sub

        Public Sub RemoveConfig_PGC_Ivas_GestionRow(ByVal row As Config_PGC_Ivas_GestionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_PGC_Ivas_GestionRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_PGC_Ivas_Gestion As Config_PGC_Ivas_GestionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_PGC_Ivas_Gestion = CType(Me.Table,Config_PGC_Ivas_GestionDataTable)
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Ivas_Gestion.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'Config_PGC_Ivas_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Ivas_Gestion.SerieColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Ivas_Gestion.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Config_PGC_Ivas_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Ivas_Gestion.LineaColumn) = value
            End Set
        End Property

        Public Property Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Ivas_Gestion.IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva' in table 'Config_PGC_Ivas_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Ivas_Gestion.IvaColumn) = value
            End Set
        End Property

        Public Property Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Ivas_Gestion.RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo' in table 'Config_PGC_Ivas_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Ivas_Gestion.RecargoColumn) = value
            End Set
        End Property

        Public Property Cuenta_PGC_Ventas() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Ivas_Gestion.Cuenta_PGC_VentasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_PGC_Ventas' in table 'Config_PGC_Ivas_Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Ivas_Gestion.Cuenta_PGC_VentasColumn) = value
            End Set
        End Property

        Public Function IsCuenta_PGC_VentasNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PGC_Ivas_Gestion.Cuenta_PGC_VentasColumn)
        End Function
    End Class

    Public Class Config_PGC_Ivas_GestionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_PGC_Ivas_GestionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_PGC_Ivas_GestionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_PGC_Ivas_GestionRow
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
