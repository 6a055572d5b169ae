Option Strict Off
Option Explicit On

' Typed DataSet DsConfigPGCCompras: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare; the IVA and payment
' lines of a series (FormConfigPGCCompras binds them by relation) and the invoice lines the
' purchase transfer reads (DtLineasArticulos), from the POS callers.

Partial Public Class DsConfigPGCCompras
    Inherits Global.System.Data.DataSet

    Private tableConfig_PGC_Compras As Config_PGC_ComprasDataTable

    Private tableConfig_PGC_Ivas_Compra As Config_PGC_Ivas_CompraDataTable

    Private tableConfig_PGC_FormaPagos_Compras As Config_PGC_FormaPagos_ComprasDataTable

    Private tableDtLineasArticulos As DtLineasArticulosDataTable

    Private relationFK_Config_PGC_Ivas_Compra_Config_PGC_Compras As Global.System.Data.DataRelation

    Private relationFK_Config_PGC_FormaPagos_Compras_Config_PGC_Compras As Global.System.Data.DataRelation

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
    Public ReadOnly Property Config_PGC_Compras() As Config_PGC_ComprasDataTable
        Get
            Return Me.tableConfig_PGC_Compras
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_PGC_Ivas_Compra() As Config_PGC_Ivas_CompraDataTable
        Get
            Return Me.tableConfig_PGC_Ivas_Compra
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_PGC_FormaPagos_Compras() As Config_PGC_FormaPagos_ComprasDataTable
        Get
            Return Me.tableConfig_PGC_FormaPagos_Compras
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtLineasArticulos() As DtLineasArticulosDataTable
        Get
            Return Me.tableDtLineasArticulos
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
        Dim cln As DsConfigPGCCompras = CType(MyBase.Clone,DsConfigPGCCompras)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_PGC_Compras = CType(MyBase.Tables("Config_PGC_Compras"),Config_PGC_ComprasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_PGC_Compras) Is Nothing) Then
                Me.tableConfig_PGC_Compras.InitVars
            End If
        End If
        Me.tableConfig_PGC_Ivas_Compra = CType(MyBase.Tables("Config_PGC_Ivas_Compra"),Config_PGC_Ivas_CompraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_PGC_Ivas_Compra) Is Nothing) Then
                Me.tableConfig_PGC_Ivas_Compra.InitVars
            End If
        End If
        Me.tableConfig_PGC_FormaPagos_Compras = CType(MyBase.Tables("Config_PGC_FormaPagos_Compras"),Config_PGC_FormaPagos_ComprasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_PGC_FormaPagos_Compras) Is Nothing) Then
                Me.tableConfig_PGC_FormaPagos_Compras.InitVars
            End If
        End If
        Me.tableDtLineasArticulos = CType(MyBase.Tables("DtLineasArticulos"),DtLineasArticulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtLineasArticulos) Is Nothing) Then
                Me.tableDtLineasArticulos.InitVars
            End If
        End If
        Me.relationFK_Config_PGC_Ivas_Compra_Config_PGC_Compras = Me.Relations("FK_Config_PGC_Ivas_Compra_Config_PGC_Compras")
        Me.relationFK_Config_PGC_FormaPagos_Compras_Config_PGC_Compras = Me.Relations("FK_Config_PGC_FormaPagos_Compras_Config_PGC_Compras")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigPGCCompras"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigPGCCompras.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_PGC_Compras = New Config_PGC_ComprasDataTable()
        MyBase.Tables.Add(Me.tableConfig_PGC_Compras)
        Me.tableConfig_PGC_Ivas_Compra = New Config_PGC_Ivas_CompraDataTable()
        MyBase.Tables.Add(Me.tableConfig_PGC_Ivas_Compra)
        Me.tableConfig_PGC_FormaPagos_Compras = New Config_PGC_FormaPagos_ComprasDataTable()
        MyBase.Tables.Add(Me.tableConfig_PGC_FormaPagos_Compras)
        Me.tableDtLineasArticulos = New DtLineasArticulosDataTable()
        MyBase.Tables.Add(Me.tableDtLineasArticulos)
        Me.relationFK_Config_PGC_Ivas_Compra_Config_PGC_Compras = New Global.System.Data.DataRelation("FK_Config_PGC_Ivas_Compra_Config_PGC_Compras", New Global.System.Data.DataColumn() {Me.tableConfig_PGC_Compras.Num_Serie_ComprasColumn}, New Global.System.Data.DataColumn() {Me.tableConfig_PGC_Ivas_Compra.Num_Serie_ComprasColumn}, false)
        Me.Relations.Add(Me.relationFK_Config_PGC_Ivas_Compra_Config_PGC_Compras)
        Me.relationFK_Config_PGC_FormaPagos_Compras_Config_PGC_Compras = New Global.System.Data.DataRelation("FK_Config_PGC_FormaPagos_Compras_Config_PGC_Compras", New Global.System.Data.DataColumn() {Me.tableConfig_PGC_Compras.Num_Serie_ComprasColumn}, New Global.System.Data.DataColumn() {Me.tableConfig_PGC_FormaPagos_Compras.Num_Serie_ComprasColumn}, false)
        Me.Relations.Add(Me.relationFK_Config_PGC_FormaPagos_Compras_Config_PGC_Compras)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_PGC_ComprasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_PGC_ComprasRowChangeEvent)

    Partial Public Class Config_PGC_ComprasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_PGC_ComprasRow)

        Private columnNum_Serie_Compras As Global.System.Data.DataColumn

        Private columnCta_Compras As Global.System.Data.DataColumn

        Private columnSerie_Compras As Global.System.Data.DataColumn

        Private columnTipo_Traspaso As Global.System.Data.DataColumn

        Private columnCod_Departametno As Global.System.Data.DataColumn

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
            Me.TableName = "Config_PGC_Compras"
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

        Public ReadOnly Property Num_Serie_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Compras
            End Get
        End Property

        Public ReadOnly Property Cta_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Compras
            End Get
        End Property

        Public ReadOnly Property Serie_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Compras
            End Get
        End Property

        Public ReadOnly Property Tipo_TraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Traspaso
            End Get
        End Property

        Public ReadOnly Property Cod_DepartametnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Departametno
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_PGC_ComprasRow
            Get
                Return CType(Me.Rows(index),Config_PGC_ComprasRow)
            End Get
        End Property

        Public Event Config_PGC_ComprasRowChanging As Config_PGC_ComprasRowChangeEventHandler

        Public Event Config_PGC_ComprasRowChanged As Config_PGC_ComprasRowChangeEventHandler

        Public Event Config_PGC_ComprasRowDeleting As Config_PGC_ComprasRowChangeEventHandler

        Public Event Config_PGC_ComprasRowDeleted As Config_PGC_ComprasRowChangeEventHandler

        Public Overloads Sub AddConfig_PGC_ComprasRow(ByVal row As Config_PGC_ComprasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_PGC_ComprasRow(ByVal Num_Serie_Compras As String, ByVal Cta_Compras As String, ByVal Serie_Compras As String, ByVal Tipo_Traspaso As Boolean, ByVal Cod_Departametno As String, ByVal Proyecto As String, ByVal AplicarCtaPorArticulo As Boolean, ByVal CodigoEmpresa As Decimal, ByVal CodigoCanal As String, ByVal IdDelegacion As String, ByVal CodigoProyecto As String, ByVal CodigoDepartamento As String, ByVal CodigoSeccion As String) As Config_PGC_ComprasRow
            Dim rowConfig_PGC_ComprasRow As Config_PGC_ComprasRow = CType(Me.NewRow,Config_PGC_ComprasRow)
            Dim columnValuesArray() As Object = New Object() {Num_Serie_Compras, Cta_Compras, Serie_Compras, Tipo_Traspaso, Cod_Departametno, Proyecto, AplicarCtaPorArticulo, CodigoEmpresa, CodigoCanal, IdDelegacion, CodigoProyecto, CodigoDepartamento, CodigoSeccion}
            rowConfig_PGC_ComprasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_PGC_ComprasRow)
            Return rowConfig_PGC_ComprasRow
        End Function

        Public Function FindByNum_Serie_Compras(ByVal Num_Serie_Compras As String) As Config_PGC_ComprasRow
            Return CType(Me.Rows.Find(New Object() {Num_Serie_Compras}),Config_PGC_ComprasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_PGC_ComprasDataTable = CType(MyBase.Clone,Config_PGC_ComprasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_PGC_ComprasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNum_Serie_Compras = MyBase.Columns("Num_Serie_Compras")
            Me.columnCta_Compras = MyBase.Columns("Cta_Compras")
            Me.columnSerie_Compras = MyBase.Columns("Serie_Compras")
            Me.columnTipo_Traspaso = MyBase.Columns("Tipo_Traspaso")
            Me.columnCod_Departametno = MyBase.Columns("Cod_Departametno")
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
            Me.columnNum_Serie_Compras = New Global.System.Data.DataColumn("Num_Serie_Compras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Compras)
            Me.columnCta_Compras = New Global.System.Data.DataColumn("Cta_Compras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Compras)
            Me.columnSerie_Compras = New Global.System.Data.DataColumn("Serie_Compras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Compras)
            Me.columnTipo_Traspaso = New Global.System.Data.DataColumn("Tipo_Traspaso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Traspaso)
            Me.columnCod_Departametno = New Global.System.Data.DataColumn("Cod_Departametno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Departametno)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum_Serie_Compras}, true))
            Me.columnNum_Serie_Compras.AllowDBNull = false
        End Sub

        Public Function NewConfig_PGC_ComprasRow() As Config_PGC_ComprasRow
            Return CType(Me.NewRow,Config_PGC_ComprasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_PGC_ComprasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_PGC_ComprasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_PGC_ComprasRowChanged(Me, New Config_PGC_ComprasRowChangeEvent(CType(e.Row,Config_PGC_ComprasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_PGC_ComprasRowChanging(Me, New Config_PGC_ComprasRowChangeEvent(CType(e.Row,Config_PGC_ComprasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_PGC_ComprasRowDeleted(Me, New Config_PGC_ComprasRowChangeEvent(CType(e.Row,Config_PGC_ComprasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_PGC_ComprasRowDeleting(Me, New Config_PGC_ComprasRowChangeEvent(CType(e.Row,Config_PGC_ComprasRow), e.Action))
        End Sub

        Public Sub RemoveConfig_PGC_ComprasRow(ByVal row As Config_PGC_ComprasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_PGC_ComprasRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_PGC_Compras As Config_PGC_ComprasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_PGC_Compras = CType(Me.Table,Config_PGC_ComprasDataTable)
        End Sub

        Public Property Num_Serie_Compras() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.Num_Serie_ComprasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Serie_Compras' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.Num_Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Cta_Compras() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.Cta_ComprasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Compras' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.Cta_ComprasColumn) = value
            End Set
        End Property

        Public Property Serie_Compras() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.Serie_ComprasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Compras' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Tipo_Traspaso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.Tipo_TraspasoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Traspaso' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.Tipo_TraspasoColumn) = value
            End Set
        End Property

        Public Property Cod_Departametno() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.Cod_DepartametnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Departametno' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.Cod_DepartametnoColumn) = value
            End Set
        End Property

        Public Property Proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.ProyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proyecto' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.ProyectoColumn) = value
            End Set
        End Property

        Public Property AplicarCtaPorArticulo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.AplicarCtaPorArticuloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarCtaPorArticulo' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.AplicarCtaPorArticuloColumn) = value
            End Set
        End Property

        Public Property CodigoEmpresa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.CodigoEmpresaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoEmpresa' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.CodigoEmpresaColumn) = value
            End Set
        End Property

        Public Property CodigoCanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.CodigoCanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCanal' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.CodigoCanalColumn) = value
            End Set
        End Property

        Public Property IdDelegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.IdDelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdDelegacion' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.IdDelegacionColumn) = value
            End Set
        End Property

        Public Property CodigoProyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.CodigoProyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoProyecto' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.CodigoProyectoColumn) = value
            End Set
        End Property

        Public Property CodigoDepartamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.CodigoDepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoDepartamento' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.CodigoDepartamentoColumn) = value
            End Set
        End Property

        Public Property CodigoSeccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Compras.CodigoSeccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoSeccion' in table 'Config_PGC_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Compras.CodigoSeccionColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_PGC_ComprasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_PGC_ComprasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_PGC_ComprasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_PGC_ComprasRow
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
    Public Delegate Sub Config_PGC_Ivas_CompraRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_PGC_Ivas_CompraRowChangeEvent)

    Partial Public Class Config_PGC_Ivas_CompraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_PGC_Ivas_CompraRow)

        Private columnNum_Serie_Compras As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnIva As Global.System.Data.DataColumn

        Private columnCuenta_PGC_Compras As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_PGC_Ivas_Compra"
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

        Public ReadOnly Property Num_Serie_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Compras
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

        Public ReadOnly Property Cuenta_PGC_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC_Compras
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_PGC_Ivas_CompraRow
            Get
                Return CType(Me.Rows(index),Config_PGC_Ivas_CompraRow)
            End Get
        End Property

        Public Event Config_PGC_Ivas_CompraRowChanging As Config_PGC_Ivas_CompraRowChangeEventHandler

        Public Event Config_PGC_Ivas_CompraRowChanged As Config_PGC_Ivas_CompraRowChangeEventHandler

        Public Event Config_PGC_Ivas_CompraRowDeleting As Config_PGC_Ivas_CompraRowChangeEventHandler

        Public Event Config_PGC_Ivas_CompraRowDeleted As Config_PGC_Ivas_CompraRowChangeEventHandler

        Public Overloads Sub AddConfig_PGC_Ivas_CompraRow(ByVal row As Config_PGC_Ivas_CompraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_PGC_Ivas_CompraRow(ByVal Num_Serie_Compras As String, ByVal Linea As Decimal, ByVal Iva As Decimal, ByVal Cuenta_PGC_Compras As String) As Config_PGC_Ivas_CompraRow
            Dim rowConfig_PGC_Ivas_CompraRow As Config_PGC_Ivas_CompraRow = CType(Me.NewRow,Config_PGC_Ivas_CompraRow)
            Dim columnValuesArray() As Object = New Object() {Num_Serie_Compras, Linea, Iva, Cuenta_PGC_Compras}
            rowConfig_PGC_Ivas_CompraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_PGC_Ivas_CompraRow)
            Return rowConfig_PGC_Ivas_CompraRow
        End Function

        Public Function FindByNum_Serie_ComprasLinea(ByVal Num_Serie_Compras As String, ByVal Linea As Decimal) As Config_PGC_Ivas_CompraRow
            Return CType(Me.Rows.Find(New Object() {Num_Serie_Compras, Linea}),Config_PGC_Ivas_CompraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_PGC_Ivas_CompraDataTable = CType(MyBase.Clone,Config_PGC_Ivas_CompraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_PGC_Ivas_CompraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNum_Serie_Compras = MyBase.Columns("Num_Serie_Compras")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnCuenta_PGC_Compras = MyBase.Columns("Cuenta_PGC_Compras")
        End Sub

        Private Sub InitClass()
            Me.columnNum_Serie_Compras = New Global.System.Data.DataColumn("Num_Serie_Compras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Compras)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnCuenta_PGC_Compras = New Global.System.Data.DataColumn("Cuenta_PGC_Compras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Compras)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum_Serie_Compras, Me.columnLinea}, true))
            Me.columnNum_Serie_Compras.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewConfig_PGC_Ivas_CompraRow() As Config_PGC_Ivas_CompraRow
            Return CType(Me.NewRow,Config_PGC_Ivas_CompraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_PGC_Ivas_CompraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_PGC_Ivas_CompraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_PGC_Ivas_CompraRowChanged(Me, New Config_PGC_Ivas_CompraRowChangeEvent(CType(e.Row,Config_PGC_Ivas_CompraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_PGC_Ivas_CompraRowChanging(Me, New Config_PGC_Ivas_CompraRowChangeEvent(CType(e.Row,Config_PGC_Ivas_CompraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_PGC_Ivas_CompraRowDeleted(Me, New Config_PGC_Ivas_CompraRowChangeEvent(CType(e.Row,Config_PGC_Ivas_CompraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_PGC_Ivas_CompraRowDeleting(Me, New Config_PGC_Ivas_CompraRowChangeEvent(CType(e.Row,Config_PGC_Ivas_CompraRow), e.Action))
        End Sub

        Public Sub RemoveConfig_PGC_Ivas_CompraRow(ByVal row As Config_PGC_Ivas_CompraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_PGC_Ivas_CompraRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_PGC_Ivas_Compra As Config_PGC_Ivas_CompraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_PGC_Ivas_Compra = CType(Me.Table,Config_PGC_Ivas_CompraDataTable)
        End Sub

        Public Property Num_Serie_Compras() As String
            Get
                Return CType(Me(Me.tableConfig_PGC_Ivas_Compra.Num_Serie_ComprasColumn),String)
            End Get
            Set
                Me(Me.tableConfig_PGC_Ivas_Compra.Num_Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableConfig_PGC_Ivas_Compra.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableConfig_PGC_Ivas_Compra.LineaColumn) = value
            End Set
        End Property

        Public Property Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Ivas_Compra.IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva' in table 'Config_PGC_Ivas_Compra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Ivas_Compra.IvaColumn) = value
            End Set
        End Property

        Public Property Cuenta_PGC_Compras() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_Ivas_Compra.Cuenta_PGC_ComprasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_PGC_Compras' in table 'Config_PGC_Ivas_Compra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_Ivas_Compra.Cuenta_PGC_ComprasColumn) = value
            End Set
        End Property

        Public Property Config_PGC_ComprasRow() As Config_PGC_ComprasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Config_PGC_Ivas_Compra_Config_PGC_Compras")),Config_PGC_ComprasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Config_PGC_Ivas_Compra_Config_PGC_Compras"))
            End Set
        End Property

        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PGC_Ivas_Compra.IvaColumn)
        End Function

        Public Sub SetIvaNull()
            Me(Me.tableConfig_PGC_Ivas_Compra.IvaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_PGC_ComprasNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PGC_Ivas_Compra.Cuenta_PGC_ComprasColumn)
        End Function

        Public Sub SetCuenta_PGC_ComprasNull()
            Me(Me.tableConfig_PGC_Ivas_Compra.Cuenta_PGC_ComprasColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Config_PGC_Ivas_CompraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_PGC_Ivas_CompraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_PGC_Ivas_CompraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_PGC_Ivas_CompraRow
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

    Public Delegate Sub Config_PGC_FormaPagos_ComprasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_PGC_FormaPagos_ComprasRowChangeEvent)

    Partial Public Class Config_PGC_FormaPagos_ComprasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_PGC_FormaPagos_ComprasRow)

        Private columnNum_Serie_Compras As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnCuenta_PGC As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_PGC_FormaPagos_Compras"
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

        Public ReadOnly Property Num_Serie_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie_Compras
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_PGC_FormaPagos_ComprasRow
            Get
                Return CType(Me.Rows(index),Config_PGC_FormaPagos_ComprasRow)
            End Get
        End Property

        Public Event Config_PGC_FormaPagos_ComprasRowChanging As Config_PGC_FormaPagos_ComprasRowChangeEventHandler

        Public Event Config_PGC_FormaPagos_ComprasRowChanged As Config_PGC_FormaPagos_ComprasRowChangeEventHandler

        Public Event Config_PGC_FormaPagos_ComprasRowDeleting As Config_PGC_FormaPagos_ComprasRowChangeEventHandler

        Public Event Config_PGC_FormaPagos_ComprasRowDeleted As Config_PGC_FormaPagos_ComprasRowChangeEventHandler

        Public Overloads Sub AddConfig_PGC_FormaPagos_ComprasRow(ByVal row As Config_PGC_FormaPagos_ComprasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_PGC_FormaPagos_ComprasRow(ByVal Num_Serie_Compras As String, ByVal Linea As Decimal, ByVal Forma_Pago As Decimal, ByVal Cuenta_PGC As String) As Config_PGC_FormaPagos_ComprasRow
            Dim rowConfig_PGC_FormaPagos_ComprasRow As Config_PGC_FormaPagos_ComprasRow = CType(Me.NewRow,Config_PGC_FormaPagos_ComprasRow)
            Dim columnValuesArray() As Object = New Object() {Num_Serie_Compras, Linea, Forma_Pago, Cuenta_PGC}
            rowConfig_PGC_FormaPagos_ComprasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_PGC_FormaPagos_ComprasRow)
            Return rowConfig_PGC_FormaPagos_ComprasRow
        End Function

        Public Function FindByNum_Serie_ComprasLinea(ByVal Num_Serie_Compras As String, ByVal Linea As Decimal) As Config_PGC_FormaPagos_ComprasRow
            Return CType(Me.Rows.Find(New Object() {Num_Serie_Compras, Linea}),Config_PGC_FormaPagos_ComprasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_PGC_FormaPagos_ComprasDataTable = CType(MyBase.Clone,Config_PGC_FormaPagos_ComprasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_PGC_FormaPagos_ComprasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNum_Serie_Compras = MyBase.Columns("Num_Serie_Compras")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnCuenta_PGC = MyBase.Columns("Cuenta_PGC")
        End Sub

        Private Sub InitClass()
            Me.columnNum_Serie_Compras = New Global.System.Data.DataColumn("Num_Serie_Compras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie_Compras)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnCuenta_PGC = New Global.System.Data.DataColumn("Cuenta_PGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum_Serie_Compras, Me.columnLinea}, true))
            Me.columnNum_Serie_Compras.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewConfig_PGC_FormaPagos_ComprasRow() As Config_PGC_FormaPagos_ComprasRow
            Return CType(Me.NewRow,Config_PGC_FormaPagos_ComprasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_PGC_FormaPagos_ComprasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_PGC_FormaPagos_ComprasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_PGC_FormaPagos_ComprasRowChanged(Me, New Config_PGC_FormaPagos_ComprasRowChangeEvent(CType(e.Row,Config_PGC_FormaPagos_ComprasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_PGC_FormaPagos_ComprasRowChanging(Me, New Config_PGC_FormaPagos_ComprasRowChangeEvent(CType(e.Row,Config_PGC_FormaPagos_ComprasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_PGC_FormaPagos_ComprasRowDeleted(Me, New Config_PGC_FormaPagos_ComprasRowChangeEvent(CType(e.Row,Config_PGC_FormaPagos_ComprasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_PGC_FormaPagos_ComprasRowDeleting(Me, New Config_PGC_FormaPagos_ComprasRowChangeEvent(CType(e.Row,Config_PGC_FormaPagos_ComprasRow), e.Action))
        End Sub

        Public Sub RemoveConfig_PGC_FormaPagos_ComprasRow(ByVal row As Config_PGC_FormaPagos_ComprasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_PGC_FormaPagos_ComprasRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_PGC_FormaPagos_Compras As Config_PGC_FormaPagos_ComprasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_PGC_FormaPagos_Compras = CType(Me.Table,Config_PGC_FormaPagos_ComprasDataTable)
        End Sub

        Public Property Num_Serie_Compras() As String
            Get
                Return CType(Me(Me.tableConfig_PGC_FormaPagos_Compras.Num_Serie_ComprasColumn),String)
            End Get
            Set
                Me(Me.tableConfig_PGC_FormaPagos_Compras.Num_Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableConfig_PGC_FormaPagos_Compras.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableConfig_PGC_FormaPagos_Compras.LineaColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_FormaPagos_Compras.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'Config_PGC_FormaPagos_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_FormaPagos_Compras.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Cuenta_PGC() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_FormaPagos_Compras.Cuenta_PGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_PGC' in table 'Config_PGC_FormaPagos_Compras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_FormaPagos_Compras.Cuenta_PGCColumn) = value
            End Set
        End Property

        Public Property Config_PGC_ComprasRow() As Config_PGC_ComprasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Config_PGC_FormaPagos_Compras_Config_PGC_Compras")),Config_PGC_ComprasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Config_PGC_FormaPagos_Compras_Config_PGC_Compras"))
            End Set
        End Property

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PGC_FormaPagos_Compras.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableConfig_PGC_FormaPagos_Compras.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_PGCNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PGC_FormaPagos_Compras.Cuenta_PGCColumn)
        End Function

        Public Sub SetCuenta_PGCNull()
            Me(Me.tableConfig_PGC_FormaPagos_Compras.Cuenta_PGCColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Config_PGC_FormaPagos_ComprasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_PGC_FormaPagos_ComprasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_PGC_FormaPagos_ComprasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_PGC_FormaPagos_ComprasRow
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

    Public Delegate Sub DtLineasArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtLineasArticulosRowChangeEvent)

    Partial Public Class DtLineasArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLineasArticulosRow)

        Private columnSerie As Global.System.Data.DataColumn

        Private columnN_FRA As Global.System.Data.DataColumn

        Private columnFecha_Recepcion As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnCod_Articulo As Global.System.Data.DataColumn

        Private columnPor_IVA As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnCuenta_PGC_Compras As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtLineasArticulos"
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

        Public ReadOnly Property N_FRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_FRA
            End Get
        End Property

        Public ReadOnly Property Fecha_RecepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Recepcion
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        Public ReadOnly Property Por_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_IVA
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGC_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC_Compras
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtLineasArticulosRow
            Get
                Return CType(Me.Rows(index),DtLineasArticulosRow)
            End Get
        End Property

        Public Event DtLineasArticulosRowChanging As DtLineasArticulosRowChangeEventHandler

        Public Event DtLineasArticulosRowChanged As DtLineasArticulosRowChangeEventHandler

        Public Event DtLineasArticulosRowDeleting As DtLineasArticulosRowChangeEventHandler

        Public Event DtLineasArticulosRowDeleted As DtLineasArticulosRowChangeEventHandler

        Public Overloads Sub AddDtLineasArticulosRow(ByVal row As DtLineasArticulosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtLineasArticulosRow(ByVal Serie As String, ByVal N_FRA As Decimal, ByVal Fecha_Recepcion As Date, ByVal Linea As Decimal, ByVal Cod_Articulo As Decimal, ByVal Por_IVA As Decimal, ByVal Total As Decimal, ByVal Cuenta_PGC_Compras As String) As DtLineasArticulosRow
            Dim rowDtLineasArticulosRow As DtLineasArticulosRow = CType(Me.NewRow,DtLineasArticulosRow)
            Dim columnValuesArray() As Object = New Object() {Serie, N_FRA, Fecha_Recepcion, Linea, Cod_Articulo, Por_IVA, Total, Cuenta_PGC_Compras}
            rowDtLineasArticulosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtLineasArticulosRow)
            Return rowDtLineasArticulosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtLineasArticulosDataTable = CType(MyBase.Clone,DtLineasArticulosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtLineasArticulosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnN_FRA = MyBase.Columns("N_FRA")
            Me.columnFecha_Recepcion = MyBase.Columns("Fecha_Recepcion")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnPor_IVA = MyBase.Columns("Por_IVA")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnCuenta_PGC_Compras = MyBase.Columns("Cuenta_PGC_Compras")
        End Sub

        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnN_FRA = New Global.System.Data.DataColumn("N_FRA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_FRA)
            Me.columnFecha_Recepcion = New Global.System.Data.DataColumn("Fecha_Recepcion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Recepcion)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnPor_IVA = New Global.System.Data.DataColumn("Por_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnCuenta_PGC_Compras = New Global.System.Data.DataColumn("Cuenta_PGC_Compras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Compras)
        End Sub

        Public Function NewDtLineasArticulosRow() As DtLineasArticulosRow
            Return CType(Me.NewRow,DtLineasArticulosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtLineasArticulosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtLineasArticulosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtLineasArticulosRowChanged(Me, New DtLineasArticulosRowChangeEvent(CType(e.Row,DtLineasArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtLineasArticulosRowChanging(Me, New DtLineasArticulosRowChangeEvent(CType(e.Row,DtLineasArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtLineasArticulosRowDeleted(Me, New DtLineasArticulosRowChangeEvent(CType(e.Row,DtLineasArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtLineasArticulosRowDeleting(Me, New DtLineasArticulosRowChangeEvent(CType(e.Row,DtLineasArticulosRow), e.Action))
        End Sub

        Public Sub RemoveDtLineasArticulosRow(ByVal row As DtLineasArticulosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtLineasArticulosRow
        Inherits Global.System.Data.DataRow

        Private tableDtLineasArticulos As DtLineasArticulosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtLineasArticulos = CType(Me.Table,DtLineasArticulosDataTable)
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasArticulos.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtLineasArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasArticulos.SerieColumn) = value
            End Set
        End Property

        Public Property N_FRA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasArticulos.N_FRAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_FRA' in table 'DtLineasArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasArticulos.N_FRAColumn) = value
            End Set
        End Property

        Public Property Fecha_Recepcion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasArticulos.Fecha_RecepcionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Recepcion' in table 'DtLineasArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasArticulos.Fecha_RecepcionColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasArticulos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DtLineasArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasArticulos.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasArticulos.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'DtLineasArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasArticulos.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Por_IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasArticulos.Por_IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por_IVA' in table 'DtLineasArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasArticulos.Por_IVAColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasArticulos.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtLineasArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasArticulos.TotalColumn) = value
            End Set
        End Property

        Public Property Cuenta_PGC_Compras() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtLineasArticulos.Cuenta_PGC_ComprasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_PGC_Compras' in table 'DtLineasArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLineasArticulos.Cuenta_PGC_ComprasColumn) = value
            End Set
        End Property

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasArticulos.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtLineasArticulos.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsN_FRANull() As Boolean
            Return Me.IsNull(Me.tableDtLineasArticulos.N_FRAColumn)
        End Function

        Public Sub SetN_FRANull()
            Me(Me.tableDtLineasArticulos.N_FRAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_RecepcionNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasArticulos.Fecha_RecepcionColumn)
        End Function

        Public Sub SetFecha_RecepcionNull()
            Me(Me.tableDtLineasArticulos.Fecha_RecepcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasArticulos.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableDtLineasArticulos.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasArticulos.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableDtLineasArticulos.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPor_IVANull() As Boolean
            Return Me.IsNull(Me.tableDtLineasArticulos.Por_IVAColumn)
        End Function

        Public Sub SetPor_IVANull()
            Me(Me.tableDtLineasArticulos.Por_IVAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasArticulos.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtLineasArticulos.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_PGC_ComprasNull() As Boolean
            Return Me.IsNull(Me.tableDtLineasArticulos.Cuenta_PGC_ComprasColumn)
        End Function

        Public Sub SetCuenta_PGC_ComprasNull()
            Me(Me.tableDtLineasArticulos.Cuenta_PGC_ComprasColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtLineasArticulosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtLineasArticulosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtLineasArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtLineasArticulosRow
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
