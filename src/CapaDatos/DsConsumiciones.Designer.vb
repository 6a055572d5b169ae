Option Strict Off
Option Explicit On

' Typed DataSet DsConsumiciones: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConsumiciones
    Inherits Global.System.Data.DataSet

    Private tableConsumicionesDiscoteca As ConsumicionesDiscotecaDataTable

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
    Public ReadOnly Property ConsumicionesDiscoteca() As ConsumicionesDiscotecaDataTable
        Get
            Return Me.tableConsumicionesDiscoteca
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
        Dim cln As DsConsumiciones = CType(MyBase.Clone,DsConsumiciones)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConsumicionesDiscoteca = CType(MyBase.Tables("ConsumicionesDiscoteca"),ConsumicionesDiscotecaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConsumicionesDiscoteca) Is Nothing) Then
                Me.tableConsumicionesDiscoteca.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConsumiciones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConsumiciones.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConsumicionesDiscoteca = New ConsumicionesDiscotecaDataTable()
        MyBase.Tables.Add(Me.tableConsumicionesDiscoteca)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ConsumicionesDiscotecaRowChangeEventHandler(ByVal sender As Object, ByVal e As ConsumicionesDiscotecaRowChangeEvent)

    Partial Public Class ConsumicionesDiscotecaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ConsumicionesDiscotecaRow)

        Private columnNumero As Global.System.Data.DataColumn

        Private columnAdultoMenor As Global.System.Data.DataColumn

        Private columnTipoPrecio As Global.System.Data.DataColumn

        Private columnGastada As Global.System.Data.DataColumn

        Private columnDisponible As Global.System.Data.DataColumn

        Private columnDocVenta_Tipo As Global.System.Data.DataColumn

        Private columnDocVenta_Numero As Global.System.Data.DataColumn

        Private columnDocVenta_Terminal As Global.System.Data.DataColumn

        Private columnDocVenta_Fecha As Global.System.Data.DataColumn

        Private columnDocVenta_Hora As Global.System.Data.DataColumn

        Private columnDocVenta_Serie As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ConsumicionesDiscoteca"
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

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property AdultoMenorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdultoMenor
            End Get
        End Property

        Public ReadOnly Property TipoPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPrecio
            End Get
        End Property

        Public ReadOnly Property GastadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGastada
            End Get
        End Property

        Public ReadOnly Property DisponibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisponible
            End Get
        End Property

        Public ReadOnly Property DocVenta_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocVenta_Tipo
            End Get
        End Property

        Public ReadOnly Property DocVenta_NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocVenta_Numero
            End Get
        End Property

        Public ReadOnly Property DocVenta_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocVenta_Terminal
            End Get
        End Property

        Public ReadOnly Property DocVenta_FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocVenta_Fecha
            End Get
        End Property

        Public ReadOnly Property DocVenta_HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocVenta_Hora
            End Get
        End Property

        Public ReadOnly Property DocVenta_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocVenta_Serie
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ConsumicionesDiscotecaRow
            Get
                Return CType(Me.Rows(index),ConsumicionesDiscotecaRow)
            End Get
        End Property

        Public Event ConsumicionesDiscotecaRowChanging As ConsumicionesDiscotecaRowChangeEventHandler

        Public Event ConsumicionesDiscotecaRowChanged As ConsumicionesDiscotecaRowChangeEventHandler

        Public Event ConsumicionesDiscotecaRowDeleting As ConsumicionesDiscotecaRowChangeEventHandler

        Public Event ConsumicionesDiscotecaRowDeleted As ConsumicionesDiscotecaRowChangeEventHandler

        Public Overloads Sub AddConsumicionesDiscotecaRow(ByVal row As ConsumicionesDiscotecaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConsumicionesDiscotecaRow(ByVal Numero As Decimal, ByVal AdultoMenor As Decimal, ByVal TipoPrecio As Decimal, ByVal Gastada As Boolean, ByVal Disponible As Boolean, ByVal DocVenta_Tipo As Decimal, ByVal DocVenta_Numero As Decimal, ByVal DocVenta_Terminal As Decimal, ByVal DocVenta_Fecha As Date, ByVal DocVenta_Hora As Date, ByVal DocVenta_Serie As String) As ConsumicionesDiscotecaRow
            Dim rowConsumicionesDiscotecaRow As ConsumicionesDiscotecaRow = CType(Me.NewRow,ConsumicionesDiscotecaRow)
            Dim columnValuesArray() As Object = New Object() {Numero, AdultoMenor, TipoPrecio, Gastada, Disponible, DocVenta_Tipo, DocVenta_Numero, DocVenta_Terminal, DocVenta_Fecha, DocVenta_Hora, DocVenta_Serie}
            rowConsumicionesDiscotecaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConsumicionesDiscotecaRow)
            Return rowConsumicionesDiscotecaRow
        End Function

        Public Function FindByNumero(ByVal Numero As Decimal) As ConsumicionesDiscotecaRow
            Return CType(Me.Rows.Find(New Object() {Numero}),ConsumicionesDiscotecaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConsumicionesDiscotecaDataTable = CType(MyBase.Clone,ConsumicionesDiscotecaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConsumicionesDiscotecaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnAdultoMenor = MyBase.Columns("AdultoMenor")
            Me.columnTipoPrecio = MyBase.Columns("TipoPrecio")
            Me.columnGastada = MyBase.Columns("Gastada")
            Me.columnDisponible = MyBase.Columns("Disponible")
            Me.columnDocVenta_Tipo = MyBase.Columns("DocVenta_Tipo")
            Me.columnDocVenta_Numero = MyBase.Columns("DocVenta_Numero")
            Me.columnDocVenta_Terminal = MyBase.Columns("DocVenta_Terminal")
            Me.columnDocVenta_Fecha = MyBase.Columns("DocVenta_Fecha")
            Me.columnDocVenta_Hora = MyBase.Columns("DocVenta_Hora")
            Me.columnDocVenta_Serie = MyBase.Columns("DocVenta_Serie")
        End Sub

        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnAdultoMenor = New Global.System.Data.DataColumn("AdultoMenor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdultoMenor)
            Me.columnTipoPrecio = New Global.System.Data.DataColumn("TipoPrecio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrecio)
            Me.columnGastada = New Global.System.Data.DataColumn("Gastada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGastada)
            Me.columnDisponible = New Global.System.Data.DataColumn("Disponible", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisponible)
            Me.columnDocVenta_Tipo = New Global.System.Data.DataColumn("DocVenta_Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocVenta_Tipo)
            Me.columnDocVenta_Numero = New Global.System.Data.DataColumn("DocVenta_Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocVenta_Numero)
            Me.columnDocVenta_Terminal = New Global.System.Data.DataColumn("DocVenta_Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocVenta_Terminal)
            Me.columnDocVenta_Fecha = New Global.System.Data.DataColumn("DocVenta_Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocVenta_Fecha)
            Me.columnDocVenta_Hora = New Global.System.Data.DataColumn("DocVenta_Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocVenta_Hora)
            Me.columnDocVenta_Serie = New Global.System.Data.DataColumn("DocVenta_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocVenta_Serie)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero}, true))
            Me.columnNumero.AllowDBNull = false
        End Sub

        Public Function NewConsumicionesDiscotecaRow() As ConsumicionesDiscotecaRow
            Return CType(Me.NewRow,ConsumicionesDiscotecaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConsumicionesDiscotecaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConsumicionesDiscotecaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ConsumicionesDiscotecaRowChanged(Me, New ConsumicionesDiscotecaRowChangeEvent(CType(e.Row,ConsumicionesDiscotecaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ConsumicionesDiscotecaRowChanging(Me, New ConsumicionesDiscotecaRowChangeEvent(CType(e.Row,ConsumicionesDiscotecaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ConsumicionesDiscotecaRowDeleted(Me, New ConsumicionesDiscotecaRowChangeEvent(CType(e.Row,ConsumicionesDiscotecaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ConsumicionesDiscotecaRowDeleting(Me, New ConsumicionesDiscotecaRowChangeEvent(CType(e.Row,ConsumicionesDiscotecaRow), e.Action))
        End Sub

        Public Sub RemoveConsumicionesDiscotecaRow(ByVal row As ConsumicionesDiscotecaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ConsumicionesDiscotecaRow
        Inherits Global.System.Data.DataRow

        Private tableConsumicionesDiscoteca As ConsumicionesDiscotecaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConsumicionesDiscoteca = CType(Me.Table,ConsumicionesDiscotecaDataTable)
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConsumicionesDiscoteca.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'ConsumicionesDiscoteca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsumicionesDiscoteca.NumeroColumn) = value
            End Set
        End Property

        Public Property TipoPrecio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConsumicionesDiscoteca.TipoPrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoPrecio' in table 'ConsumicionesDiscoteca' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsumicionesDiscoteca.TipoPrecioColumn) = value
            End Set
        End Property
    End Class

    Public Class ConsumicionesDiscotecaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ConsumicionesDiscotecaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ConsumicionesDiscotecaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ConsumicionesDiscotecaRow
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
