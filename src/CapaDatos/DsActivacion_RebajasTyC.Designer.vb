Option Strict Off
Option Explicit On

' Typed DataSet DsActivacion_RebajasTyC: the sales (rebajas) activation of size/colour articles and
' the seasons it covers, in the designer's shape from FormsBasicos's form and its callers.

Partial Public Class DsActivacion_RebajasTyC
    Inherits Global.System.Data.DataSet

    Private tableActivacion_RebajasTyC As Activacion_RebajasTyCDataTable

    Private tableActivacion_RebajasLineasTyC As Activacion_RebajasLineasTyCDataTable

    Private relationFK_Activacion_RebajasLineasTyC_Activacion_RebajasTyC As Global.System.Data.DataRelation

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
    Public ReadOnly Property Activacion_RebajasTyC() As Activacion_RebajasTyCDataTable
        Get
            Return Me.tableActivacion_RebajasTyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Activacion_RebajasLineasTyC() As Activacion_RebajasLineasTyCDataTable
        Get
            Return Me.tableActivacion_RebajasLineasTyC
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
        Dim cln As DsActivacion_RebajasTyC = CType(MyBase.Clone,DsActivacion_RebajasTyC)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableActivacion_RebajasTyC = CType(MyBase.Tables("Activacion_RebajasTyC"),Activacion_RebajasTyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableActivacion_RebajasTyC) Is Nothing) Then
                Me.tableActivacion_RebajasTyC.InitVars
            End If
        End If
        Me.tableActivacion_RebajasLineasTyC = CType(MyBase.Tables("Activacion_RebajasLineasTyC"),Activacion_RebajasLineasTyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableActivacion_RebajasLineasTyC) Is Nothing) Then
                Me.tableActivacion_RebajasLineasTyC.InitVars
            End If
        End If
        Me.relationFK_Activacion_RebajasLineasTyC_Activacion_RebajasTyC = Me.Relations("FK_Activacion_RebajasLineasTyC_Activacion_RebajasTyC")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsActivacion_RebajasTyC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsActivacion_RebajasTyC.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableActivacion_RebajasTyC = New Activacion_RebajasTyCDataTable()
        MyBase.Tables.Add(Me.tableActivacion_RebajasTyC)
        Me.tableActivacion_RebajasLineasTyC = New Activacion_RebajasLineasTyCDataTable()
        MyBase.Tables.Add(Me.tableActivacion_RebajasLineasTyC)
        Me.relationFK_Activacion_RebajasLineasTyC_Activacion_RebajasTyC = New Global.System.Data.DataRelation("FK_Activacion_RebajasLineasTyC_Activacion_RebajasTyC", New Global.System.Data.DataColumn() {Me.tableActivacion_RebajasTyC.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableActivacion_RebajasLineasTyC.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Activacion_RebajasLineasTyC_Activacion_RebajasTyC)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Activacion_RebajasTyCRowChangeEventHandler(ByVal sender As Object, ByVal e As Activacion_RebajasTyCRowChangeEvent)

    Public Delegate Sub Activacion_RebajasLineasTyCRowChangeEventHandler(ByVal sender As Object, ByVal e As Activacion_RebajasLineasTyCRowChangeEvent)

    Partial Public Class Activacion_RebajasTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of Activacion_RebajasTyCRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnActivar_Rebajas As Global.System.Data.DataColumn

        Private columnFecha_Limite_Rebajas As Global.System.Data.DataColumn

        Private columnTodas_Las_Temporadas As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Activacion_RebajasTyC"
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

        Public ReadOnly Property Activar_RebajasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Rebajas
            End Get
        End Property

        Public ReadOnly Property Fecha_Limite_RebajasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Limite_Rebajas
            End Get
        End Property

        Public ReadOnly Property Todas_Las_TemporadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodas_Las_Temporadas
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Activacion_RebajasTyCRow
            Get
                Return CType(Me.Rows(index),Activacion_RebajasTyCRow)
            End Get
        End Property

        Public Event Activacion_RebajasTyCRowChanging As Activacion_RebajasTyCRowChangeEventHandler

        Public Event Activacion_RebajasTyCRowChanged As Activacion_RebajasTyCRowChangeEventHandler

        Public Event Activacion_RebajasTyCRowDeleting As Activacion_RebajasTyCRowChangeEventHandler

        Public Event Activacion_RebajasTyCRowDeleted As Activacion_RebajasTyCRowChangeEventHandler

        Public Overloads Sub AddActivacion_RebajasTyCRow(ByVal row As Activacion_RebajasTyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddActivacion_RebajasTyCRow(ByVal Codigo As Decimal, ByVal Activar_Rebajas As Decimal, ByVal Fecha_Limite_Rebajas As Date, ByVal Todas_Las_Temporadas As Boolean) As Activacion_RebajasTyCRow
            Dim rowActivacion_RebajasTyCRow As Activacion_RebajasTyCRow = CType(Me.NewRow,Activacion_RebajasTyCRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Activar_Rebajas, Fecha_Limite_Rebajas, Todas_Las_Temporadas}
            rowActivacion_RebajasTyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowActivacion_RebajasTyCRow)
            Return rowActivacion_RebajasTyCRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Activacion_RebajasTyCRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Activacion_RebajasTyCRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Activacion_RebajasTyCDataTable = CType(MyBase.Clone,Activacion_RebajasTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Activacion_RebajasTyCDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivar_Rebajas = MyBase.Columns("Activar_Rebajas")
            Me.columnFecha_Limite_Rebajas = MyBase.Columns("Fecha_Limite_Rebajas")
            Me.columnTodas_Las_Temporadas = MyBase.Columns("Todas_Las_Temporadas")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivar_Rebajas = New Global.System.Data.DataColumn("Activar_Rebajas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Rebajas)
            Me.columnFecha_Limite_Rebajas = New Global.System.Data.DataColumn("Fecha_Limite_Rebajas", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Limite_Rebajas)
            Me.columnTodas_Las_Temporadas = New Global.System.Data.DataColumn("Todas_Las_Temporadas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodas_Las_Temporadas)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewActivacion_RebajasTyCRow() As Activacion_RebajasTyCRow
            Return CType(Me.NewRow,Activacion_RebajasTyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Activacion_RebajasTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Activacion_RebajasTyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Activacion_RebajasTyCRowChanged(Me, New Activacion_RebajasTyCRowChangeEvent(CType(e.Row,Activacion_RebajasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Activacion_RebajasTyCRowChanging(Me, New Activacion_RebajasTyCRowChangeEvent(CType(e.Row,Activacion_RebajasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Activacion_RebajasTyCRowDeleted(Me, New Activacion_RebajasTyCRowChangeEvent(CType(e.Row,Activacion_RebajasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Activacion_RebajasTyCRowDeleting(Me, New Activacion_RebajasTyCRowChangeEvent(CType(e.Row,Activacion_RebajasTyCRow), e.Action))
        End Sub

        Public Sub RemoveActivacion_RebajasTyCRow(ByVal row As Activacion_RebajasTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Activacion_RebajasTyCRow
        Inherits Global.System.Data.DataRow

        Private tableActivacion_RebajasTyC As Activacion_RebajasTyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableActivacion_RebajasTyC = CType(Me.Table,Activacion_RebajasTyCDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableActivacion_RebajasTyC.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Activacion_RebajasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivacion_RebajasTyC.CodigoColumn) = value
            End Set
        End Property

        Public Property Activar_Rebajas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableActivacion_RebajasTyC.Activar_RebajasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Rebajas' in table 'Activacion_RebajasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivacion_RebajasTyC.Activar_RebajasColumn) = value
            End Set
        End Property

        Public Property Fecha_Limite_Rebajas() As Date
            Get
                Try 
                    Return CType(Me(Me.tableActivacion_RebajasTyC.Fecha_Limite_RebajasColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Limite_Rebajas' in table 'Activacion_RebajasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivacion_RebajasTyC.Fecha_Limite_RebajasColumn) = value
            End Set
        End Property

        Public Property Todas_Las_Temporadas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableActivacion_RebajasTyC.Todas_Las_TemporadasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Todas_Las_Temporadas' in table 'Activacion_RebajasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivacion_RebajasTyC.Todas_Las_TemporadasColumn) = value
            End Set
        End Property

        Public Function IsActivar_RebajasNull() As Boolean
            Return Me.IsNull(Me.tableActivacion_RebajasTyC.Activar_RebajasColumn)
        End Function

        Public Sub SetActivar_RebajasNull()
            Me(Me.tableActivacion_RebajasTyC.Activar_RebajasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Limite_RebajasNull() As Boolean
            Return Me.IsNull(Me.tableActivacion_RebajasTyC.Fecha_Limite_RebajasColumn)
        End Function

        Public Sub SetFecha_Limite_RebajasNull()
            Me(Me.tableActivacion_RebajasTyC.Fecha_Limite_RebajasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTodas_Las_TemporadasNull() As Boolean
            Return Me.IsNull(Me.tableActivacion_RebajasTyC.Todas_Las_TemporadasColumn)
        End Function

        Public Sub SetTodas_Las_TemporadasNull()
            Me(Me.tableActivacion_RebajasTyC.Todas_Las_TemporadasColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Activacion_RebajasTyCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Activacion_RebajasTyCRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Activacion_RebajasTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Activacion_RebajasTyCRow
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

    Partial Public Class Activacion_RebajasLineasTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of Activacion_RebajasLineasTyCRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnCodigo_Temporada As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Activacion_RebajasLineasTyC"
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

        Public ReadOnly Property Codigo_TemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Temporada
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Activacion_RebajasLineasTyCRow
            Get
                Return CType(Me.Rows(index),Activacion_RebajasLineasTyCRow)
            End Get
        End Property

        Public Event Activacion_RebajasLineasTyCRowChanging As Activacion_RebajasLineasTyCRowChangeEventHandler

        Public Event Activacion_RebajasLineasTyCRowChanged As Activacion_RebajasLineasTyCRowChangeEventHandler

        Public Event Activacion_RebajasLineasTyCRowDeleting As Activacion_RebajasLineasTyCRowChangeEventHandler

        Public Event Activacion_RebajasLineasTyCRowDeleted As Activacion_RebajasLineasTyCRowChangeEventHandler

        Public Overloads Sub AddActivacion_RebajasLineasTyCRow(ByVal row As Activacion_RebajasLineasTyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddActivacion_RebajasLineasTyCRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Temporada As String, ByVal Descripcion As String) As Activacion_RebajasLineasTyCRow
            Dim rowActivacion_RebajasLineasTyCRow As Activacion_RebajasLineasTyCRow = CType(Me.NewRow,Activacion_RebajasLineasTyCRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Codigo_Temporada, Descripcion}
            rowActivacion_RebajasLineasTyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowActivacion_RebajasLineasTyCRow)
            Return rowActivacion_RebajasLineasTyCRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Activacion_RebajasLineasTyCRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Activacion_RebajasLineasTyCRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Activacion_RebajasLineasTyCDataTable = CType(MyBase.Clone,Activacion_RebajasLineasTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Activacion_RebajasLineasTyCDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Temporada = MyBase.Columns("Codigo_Temporada")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Temporada = New Global.System.Data.DataColumn("Codigo_Temporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Temporada)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewActivacion_RebajasLineasTyCRow() As Activacion_RebajasLineasTyCRow
            Return CType(Me.NewRow,Activacion_RebajasLineasTyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Activacion_RebajasLineasTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Activacion_RebajasLineasTyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Activacion_RebajasLineasTyCRowChanged(Me, New Activacion_RebajasLineasTyCRowChangeEvent(CType(e.Row,Activacion_RebajasLineasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Activacion_RebajasLineasTyCRowChanging(Me, New Activacion_RebajasLineasTyCRowChangeEvent(CType(e.Row,Activacion_RebajasLineasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Activacion_RebajasLineasTyCRowDeleted(Me, New Activacion_RebajasLineasTyCRowChangeEvent(CType(e.Row,Activacion_RebajasLineasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Activacion_RebajasLineasTyCRowDeleting(Me, New Activacion_RebajasLineasTyCRowChangeEvent(CType(e.Row,Activacion_RebajasLineasTyCRow), e.Action))
        End Sub

        Public Sub RemoveActivacion_RebajasLineasTyCRow(ByVal row As Activacion_RebajasLineasTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Activacion_RebajasLineasTyCRow
        Inherits Global.System.Data.DataRow

        Private tableActivacion_RebajasLineasTyC As Activacion_RebajasLineasTyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableActivacion_RebajasLineasTyC = CType(Me.Table,Activacion_RebajasLineasTyCDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableActivacion_RebajasLineasTyC.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Activacion_RebajasLineasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivacion_RebajasLineasTyC.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableActivacion_RebajasLineasTyC.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Activacion_RebajasLineasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivacion_RebajasLineasTyC.LineaColumn) = value
            End Set
        End Property

        Public Property Codigo_Temporada() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivacion_RebajasLineasTyC.Codigo_TemporadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Temporada' in table 'Activacion_RebajasLineasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivacion_RebajasLineasTyC.Codigo_TemporadaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivacion_RebajasLineasTyC.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Activacion_RebajasLineasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivacion_RebajasLineasTyC.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsCodigo_TemporadaNull() As Boolean
            Return Me.IsNull(Me.tableActivacion_RebajasLineasTyC.Codigo_TemporadaColumn)
        End Function

        Public Sub SetCodigo_TemporadaNull()
            Me(Me.tableActivacion_RebajasLineasTyC.Codigo_TemporadaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableActivacion_RebajasLineasTyC.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableActivacion_RebajasLineasTyC.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Activacion_RebajasLineasTyCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Activacion_RebajasLineasTyCRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Activacion_RebajasLineasTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Activacion_RebajasLineasTyCRow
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
