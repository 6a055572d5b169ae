Option Strict Off
Option Explicit On

' Gaps of the typed DataSet DsConfigPGCCompras: the members, row classes and events that the
' designer pieces of the first commit name but no file holds, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigPGCCompras
    Inherits Global.System.Data.DataSet

    Private tableConfig_PGC_Compras As Config_PGC_ComprasDataTable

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
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigPGCCompras"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigPGCCompras.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_PGC_Compras = New Config_PGC_ComprasDataTable()
        MyBase.Tables.Add(Me.tableConfig_PGC_Compras)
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
End Class
