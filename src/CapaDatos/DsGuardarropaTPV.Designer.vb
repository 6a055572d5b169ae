Option Strict Off
Option Explicit On

' Typed DataSet DsGuardarropaTPV: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsGuardarropaTPV
    Inherits Global.System.Data.DataSet

    Private tablePercha As PerchaDataTable

    Private tablePerchasImpresion As PerchasImpresionDataTable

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
    Public ReadOnly Property Percha() As PerchaDataTable
        Get
            Return Me.tablePercha
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PerchasImpresion() As PerchasImpresionDataTable
        Get
            Return Me.tablePerchasImpresion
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
        Dim cln As DsGuardarropaTPV = CType(MyBase.Clone,DsGuardarropaTPV)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePercha = CType(MyBase.Tables("Percha"),PerchaDataTable)
        Me.tablePerchasImpresion = CType(MyBase.Tables("PerchasImpresion"),PerchasImpresionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePercha) Is Nothing) Then
                Me.tablePercha.InitVars
            End If
            If (Not (Me.tablePerchasImpresion) Is Nothing) Then
                Me.tablePerchasImpresion.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsGuardarropaTPV"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsGuardarropaTPV.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePercha = New PerchaDataTable()
        MyBase.Tables.Add(Me.tablePercha)
        Me.tablePerchasImpresion = New PerchasImpresionDataTable()
        MyBase.Tables.Add(Me.tablePerchasImpresion)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub PerchaRowChangeEventHandler(ByVal sender As Object, ByVal e As PerchaRowChangeEvent)

    Partial Public Class PerchaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PerchaRow)

        Private columnGuardarropa_Codigo As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnOcupada As Global.System.Data.DataColumn

        Private columnDocSerie As Global.System.Data.DataColumn

        Private columnDocTipo As Global.System.Data.DataColumn

        Private columnDocNumero As Global.System.Data.DataColumn

        Private columnDocTerminal As Global.System.Data.DataColumn

        Private columnDocFecha As Global.System.Data.DataColumn

        Private columnDocLinea As Global.System.Data.DataColumn

        Private columnFechaYHora As Global.System.Data.DataColumn

        Private columnNumImpresiones As Global.System.Data.DataColumn

        Private columnNumero_Prendas As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Percha"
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

        Public ReadOnly Property Guardarropa_CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuardarropa_Codigo
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property OcupadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOcupada
            End Get
        End Property

        Public ReadOnly Property DocSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocSerie
            End Get
        End Property

        Public ReadOnly Property DocTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocTipo
            End Get
        End Property

        Public ReadOnly Property DocNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocNumero
            End Get
        End Property

        Public ReadOnly Property DocTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocTerminal
            End Get
        End Property

        Public ReadOnly Property DocFechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocFecha
            End Get
        End Property

        Public ReadOnly Property DocLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocLinea
            End Get
        End Property

        Public ReadOnly Property FechaYHoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaYHora
            End Get
        End Property

        Public ReadOnly Property NumImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumImpresiones
            End Get
        End Property

        Public ReadOnly Property Numero_PrendasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Prendas
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PerchaRow
            Get
                Return CType(Me.Rows(index),PerchaRow)
            End Get
        End Property

        Public Event PerchaRowChanging As PerchaRowChangeEventHandler

        Public Event PerchaRowChanged As PerchaRowChangeEventHandler

        Public Event PerchaRowDeleting As PerchaRowChangeEventHandler

        Public Event PerchaRowDeleted As PerchaRowChangeEventHandler

        Public Overloads Sub AddPerchaRow(ByVal row As PerchaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPerchaRow(ByVal Guardarropa_Codigo As Decimal, ByVal Numero As Decimal, ByVal Ocupada As Boolean, ByVal DocSerie As String, ByVal DocTipo As Decimal, ByVal DocNumero As Decimal, ByVal DocTerminal As Decimal, ByVal DocFecha As Date, ByVal DocLinea As Decimal, ByVal FechaYHora As Date, ByVal NumImpresiones As Decimal, ByVal Numero_Prendas As Decimal) As PerchaRow
            Dim rowPerchaRow As PerchaRow = CType(Me.NewRow,PerchaRow)
            Dim columnValuesArray() As Object = New Object() {Guardarropa_Codigo, Numero, Ocupada, DocSerie, DocTipo, DocNumero, DocTerminal, DocFecha, DocLinea, FechaYHora, NumImpresiones, Numero_Prendas}
            rowPerchaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerchaRow)
            Return rowPerchaRow
        End Function

        Public Function FindByGuardarropa_CodigoNumero(ByVal Guardarropa_Codigo As Decimal, ByVal Numero As Decimal) As PerchaRow
            Return CType(Me.Rows.Find(New Object() {Guardarropa_Codigo, Numero}),PerchaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerchaDataTable = CType(MyBase.Clone,PerchaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerchaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnGuardarropa_Codigo = MyBase.Columns("Guardarropa_Codigo")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnOcupada = MyBase.Columns("Ocupada")
            Me.columnDocSerie = MyBase.Columns("DocSerie")
            Me.columnDocTipo = MyBase.Columns("DocTipo")
            Me.columnDocNumero = MyBase.Columns("DocNumero")
            Me.columnDocTerminal = MyBase.Columns("DocTerminal")
            Me.columnDocFecha = MyBase.Columns("DocFecha")
            Me.columnDocLinea = MyBase.Columns("DocLinea")
            Me.columnFechaYHora = MyBase.Columns("FechaYHora")
            Me.columnNumImpresiones = MyBase.Columns("NumImpresiones")
            Me.columnNumero_Prendas = MyBase.Columns("Numero_Prendas")
        End Sub

        Private Sub InitClass()
            Me.columnGuardarropa_Codigo = New Global.System.Data.DataColumn("Guardarropa_Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuardarropa_Codigo)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnOcupada = New Global.System.Data.DataColumn("Ocupada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOcupada)
            Me.columnDocSerie = New Global.System.Data.DataColumn("DocSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSerie)
            Me.columnDocTipo = New Global.System.Data.DataColumn("DocTipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTipo)
            Me.columnDocNumero = New Global.System.Data.DataColumn("DocNumero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocNumero)
            Me.columnDocTerminal = New Global.System.Data.DataColumn("DocTerminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTerminal)
            Me.columnDocFecha = New Global.System.Data.DataColumn("DocFecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocFecha)
            Me.columnDocLinea = New Global.System.Data.DataColumn("DocLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocLinea)
            Me.columnFechaYHora = New Global.System.Data.DataColumn("FechaYHora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaYHora)
            Me.columnNumImpresiones = New Global.System.Data.DataColumn("NumImpresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumImpresiones)
            Me.columnNumero_Prendas = New Global.System.Data.DataColumn("Numero_Prendas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Prendas)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGuardarropa_Codigo, Me.columnNumero}, true))
            Me.columnGuardarropa_Codigo.AllowDBNull = false
            Me.columnNumero.AllowDBNull = false
        End Sub

        Public Function NewPerchaRow() As PerchaRow
            Return CType(Me.NewRow,PerchaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerchaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerchaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PerchaRowChanged(Me, New PerchaRowChangeEvent(CType(e.Row,PerchaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PerchaRowChanging(Me, New PerchaRowChangeEvent(CType(e.Row,PerchaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PerchaRowDeleted(Me, New PerchaRowChangeEvent(CType(e.Row,PerchaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PerchaRowDeleting(Me, New PerchaRowChangeEvent(CType(e.Row,PerchaRow), e.Action))
        End Sub

        Public Sub RemovePerchaRow(ByVal row As PerchaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PerchaRow
        Inherits Global.System.Data.DataRow

        Private tablePercha As PerchaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePercha = CType(Me.Table,PerchaDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePercha.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'Percha' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePercha.NumeroColumn) = value
            End Set
        End Property

        Public Property FechaYHora() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePercha.FechaYHoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaYHora' in table 'Percha' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePercha.FechaYHoraColumn) = value
            End Set
        End Property

        Public Property NumImpresiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePercha.NumImpresionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumImpresiones' in table 'Percha' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePercha.NumImpresionesColumn) = value
            End Set
        End Property

        Public Property Numero_Prendas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePercha.Numero_PrendasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Prendas' in table 'Percha' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePercha.Numero_PrendasColumn) = value
            End Set
        End Property
    End Class

    Public Class PerchaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PerchaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PerchaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PerchaRow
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

    ' PerchasImpresion: the hangers of a sale as their tickets print them (Percha's columns and the
    ' identification of the premises, Local).

    Public Delegate Sub PerchasImpresionRowChangeEventHandler(ByVal sender As Object, ByVal e As PerchasImpresionRowChangeEvent)

    Partial Public Class PerchasImpresionDataTable
        Inherits Global.System.Data.TypedTableBase(Of PerchasImpresionRow)

        Private columnGuardarropa_Codigo As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnOcupada As Global.System.Data.DataColumn

        Private columnDocSerie As Global.System.Data.DataColumn

        Private columnDocTipo As Global.System.Data.DataColumn

        Private columnDocNumero As Global.System.Data.DataColumn

        Private columnDocTerminal As Global.System.Data.DataColumn

        Private columnDocFecha As Global.System.Data.DataColumn

        Private columnDocLinea As Global.System.Data.DataColumn

        Private columnFechaYHora As Global.System.Data.DataColumn

        Private columnNumImpresiones As Global.System.Data.DataColumn

        Private columnNumero_Prendas As Global.System.Data.DataColumn

        Private columnLocal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PerchasImpresion"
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

        Public ReadOnly Property Guardarropa_CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuardarropa_Codigo
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property OcupadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOcupada
            End Get
        End Property

        Public ReadOnly Property DocSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocSerie
            End Get
        End Property

        Public ReadOnly Property DocTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocTipo
            End Get
        End Property

        Public ReadOnly Property DocNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocNumero
            End Get
        End Property

        Public ReadOnly Property DocTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocTerminal
            End Get
        End Property

        Public ReadOnly Property DocFechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocFecha
            End Get
        End Property

        Public ReadOnly Property DocLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocLinea
            End Get
        End Property

        Public ReadOnly Property FechaYHoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaYHora
            End Get
        End Property

        Public ReadOnly Property NumImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumImpresiones
            End Get
        End Property

        Public ReadOnly Property Numero_PrendasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Prendas
            End Get
        End Property

        Public ReadOnly Property LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PerchasImpresionRow
            Get
                Return CType(Me.Rows(index),PerchasImpresionRow)
            End Get
        End Property

        Public Event PerchasImpresionRowChanging As PerchasImpresionRowChangeEventHandler

        Public Event PerchasImpresionRowChanged As PerchasImpresionRowChangeEventHandler

        Public Event PerchasImpresionRowDeleting As PerchasImpresionRowChangeEventHandler

        Public Event PerchasImpresionRowDeleted As PerchasImpresionRowChangeEventHandler

        Public Overloads Sub AddPerchasImpresionRow(ByVal row As PerchasImpresionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPerchasImpresionRow(ByVal Guardarropa_Codigo As Decimal, ByVal Numero As Decimal, ByVal Ocupada As Boolean, ByVal DocSerie As String, ByVal DocTipo As Decimal, ByVal DocNumero As Decimal, ByVal DocTerminal As Decimal, ByVal DocFecha As Date, ByVal DocLinea As Decimal, ByVal FechaYHora As Date, ByVal NumImpresiones As Decimal, ByVal Numero_Prendas As Decimal) As PerchasImpresionRow
            Dim rowPerchasImpresionRow As PerchasImpresionRow = CType(Me.NewRow,PerchasImpresionRow)
            Dim columnValuesArray() As Object = New Object() {Guardarropa_Codigo, Numero, Ocupada, DocSerie, DocTipo, DocNumero, DocTerminal, DocFecha, DocLinea, FechaYHora, NumImpresiones, Numero_Prendas}
            rowPerchasImpresionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerchasImpresionRow)
            Return rowPerchasImpresionRow
        End Function

        Public Function FindByGuardarropa_CodigoNumero(ByVal Guardarropa_Codigo As Decimal, ByVal Numero As Decimal) As PerchasImpresionRow
            Return CType(Me.Rows.Find(New Object() {Guardarropa_Codigo, Numero}),PerchasImpresionRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerchasImpresionDataTable = CType(MyBase.Clone,PerchasImpresionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerchasImpresionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnGuardarropa_Codigo = MyBase.Columns("Guardarropa_Codigo")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnOcupada = MyBase.Columns("Ocupada")
            Me.columnDocSerie = MyBase.Columns("DocSerie")
            Me.columnDocTipo = MyBase.Columns("DocTipo")
            Me.columnDocNumero = MyBase.Columns("DocNumero")
            Me.columnDocTerminal = MyBase.Columns("DocTerminal")
            Me.columnDocFecha = MyBase.Columns("DocFecha")
            Me.columnDocLinea = MyBase.Columns("DocLinea")
            Me.columnFechaYHora = MyBase.Columns("FechaYHora")
            Me.columnNumImpresiones = MyBase.Columns("NumImpresiones")
            Me.columnNumero_Prendas = MyBase.Columns("Numero_Prendas")
            Me.columnLocal = MyBase.Columns("Local")
        End Sub

        Private Sub InitClass()
            Me.columnGuardarropa_Codigo = New Global.System.Data.DataColumn("Guardarropa_Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuardarropa_Codigo)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnOcupada = New Global.System.Data.DataColumn("Ocupada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOcupada)
            Me.columnDocSerie = New Global.System.Data.DataColumn("DocSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSerie)
            Me.columnDocTipo = New Global.System.Data.DataColumn("DocTipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTipo)
            Me.columnDocNumero = New Global.System.Data.DataColumn("DocNumero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocNumero)
            Me.columnDocTerminal = New Global.System.Data.DataColumn("DocTerminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocTerminal)
            Me.columnDocFecha = New Global.System.Data.DataColumn("DocFecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocFecha)
            Me.columnDocLinea = New Global.System.Data.DataColumn("DocLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocLinea)
            Me.columnFechaYHora = New Global.System.Data.DataColumn("FechaYHora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaYHora)
            Me.columnNumImpresiones = New Global.System.Data.DataColumn("NumImpresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumImpresiones)
            Me.columnNumero_Prendas = New Global.System.Data.DataColumn("Numero_Prendas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Prendas)
            Me.columnLocal = New Global.System.Data.DataColumn("Local", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGuardarropa_Codigo, Me.columnNumero}, true))
            Me.columnGuardarropa_Codigo.AllowDBNull = false
            Me.columnNumero.AllowDBNull = false
        End Sub

        Public Function NewPerchasImpresionRow() As PerchasImpresionRow
            Return CType(Me.NewRow,PerchasImpresionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerchasImpresionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerchasImpresionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PerchasImpresionRowChanged(Me, New PerchasImpresionRowChangeEvent(CType(e.Row,PerchasImpresionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PerchasImpresionRowChanging(Me, New PerchasImpresionRowChangeEvent(CType(e.Row,PerchasImpresionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PerchasImpresionRowDeleted(Me, New PerchasImpresionRowChangeEvent(CType(e.Row,PerchasImpresionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PerchasImpresionRowDeleting(Me, New PerchasImpresionRowChangeEvent(CType(e.Row,PerchasImpresionRow), e.Action))
        End Sub

        Public Sub RemovePerchasImpresionRow(ByVal row As PerchasImpresionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PerchasImpresionRow
        Inherits Global.System.Data.DataRow

        Private tablePerchasImpresion As PerchasImpresionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerchasImpresion = CType(Me.Table,PerchasImpresionDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerchasImpresion.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'PerchasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerchasImpresion.NumeroColumn) = value
            End Set
        End Property

        Public Property FechaYHora() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePerchasImpresion.FechaYHoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaYHora' in table 'PerchasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerchasImpresion.FechaYHoraColumn) = value
            End Set
        End Property

        Public Property NumImpresiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerchasImpresion.NumImpresionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumImpresiones' in table 'PerchasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerchasImpresion.NumImpresionesColumn) = value
            End Set
        End Property

        Public Property Numero_Prendas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerchasImpresion.Numero_PrendasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Prendas' in table 'PerchasImpresion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerchasImpresion.Numero_PrendasColumn) = value
            End Set
        End Property
    End Class

    Public Class PerchasImpresionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PerchasImpresionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PerchasImpresionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PerchasImpresionRow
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
