Option Strict Off
Option Explicit On

' The typed DataSet DsInfoDinero: the in-memory tables of an automatic cash drawer's money (per coin/note value:
' store and stacker units and value, float, alarms), of a change given and of a cash count (CapaDatosProcesos's cash drawer
' forms bind them by these names).
Partial Public Class DsInfoDinero
    Inherits Global.System.Data.DataSet

    Private tableInfoDinero As InfoDineroDataTable
    Private tableCambio As CambioDataTable
    Private tableArqueoDinero As ArqueoDineroDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InfoDinero() As InfoDineroDataTable
        Get
            Return Me.tableInfoDinero
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cambio() As CambioDataTable
        Get
            Return Me.tableCambio
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ArqueoDinero() As ArqueoDineroDataTable
        Get
            Return Me.tableArqueoDinero
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsInfoDinero = CType(MyBase.Clone,DsInfoDinero)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableInfoDinero = CType(MyBase.Tables("InfoDinero"),InfoDineroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInfoDinero) Is Nothing) Then
                Me.tableInfoDinero.InitVars
            End If
        End If
        Me.tableCambio = CType(MyBase.Tables("Cambio"),CambioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCambio) Is Nothing) Then
                Me.tableCambio.InitVars
            End If
        End If
        Me.tableArqueoDinero = CType(MyBase.Tables("ArqueoDinero"),ArqueoDineroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArqueoDinero) Is Nothing) Then
                Me.tableArqueoDinero.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsInfoDinero"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsInfoDinero.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInfoDinero = New InfoDineroDataTable()
        MyBase.Tables.Add(Me.tableInfoDinero)
        Me.tableCambio = New CambioDataTable()
        MyBase.Tables.Add(Me.tableCambio)
        Me.tableArqueoDinero = New ArqueoDineroDataTable()
        MyBase.Tables.Add(Me.tableArqueoDinero)
    End Sub

    Public Delegate Sub InfoDineroRowChangeEventHandler(ByVal sender As Object, ByVal e As InfoDineroRowChangeEvent)

    Public Delegate Sub CambioRowChangeEventHandler(ByVal sender As Object, ByVal e As CambioRowChangeEvent)

    Public Delegate Sub ArqueoDineroRowChangeEventHandler(ByVal sender As Object, ByVal e As ArqueoDineroRowChangeEvent)

    Partial Public Class InfoDineroDataTable
        Inherits Global.System.Data.TypedTableBase(Of InfoDineroRow)
        Private columnValorMoneda As Global.System.Data.DataColumn
        Private columnDescripMoneda As Global.System.Data.DataColumn
        Private columnAlmacenUds As Global.System.Data.DataColumn
        Private columnAlmacenValor As Global.System.Data.DataColumn
        Private columnStackUds As Global.System.Data.DataColumn
        Private columnStackValor As Global.System.Data.DataColumn
        Private columnFondoCaja As Global.System.Data.DataColumn
        Private columnAlarmaMinimo As Global.System.Data.DataColumn
        Private columnAlarmaMaximo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "InfoDinero"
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

        Public ReadOnly Property ValorMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorMoneda
            End Get
        End Property

        Public ReadOnly Property DescripMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripMoneda
            End Get
        End Property

        Public ReadOnly Property AlmacenUdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacenUds
            End Get
        End Property

        Public ReadOnly Property AlmacenValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacenValor
            End Get
        End Property

        Public ReadOnly Property StackUdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStackUds
            End Get
        End Property

        Public ReadOnly Property StackValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStackValor
            End Get
        End Property

        Public ReadOnly Property FondoCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFondoCaja
            End Get
        End Property

        Public ReadOnly Property AlarmaMinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarmaMinimo
            End Get
        End Property

        Public ReadOnly Property AlarmaMaximoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarmaMaximo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As InfoDineroRow
            Get
                Return CType(Me.Rows(index),InfoDineroRow)
            End Get
        End Property

        Public Event InfoDineroRowChanging As InfoDineroRowChangeEventHandler

        Public Event InfoDineroRowChanged As InfoDineroRowChangeEventHandler

        Public Event InfoDineroRowDeleting As InfoDineroRowChangeEventHandler

        Public Event InfoDineroRowDeleted As InfoDineroRowChangeEventHandler

        Public Overloads Sub AddInfoDineroRow(ByVal row As InfoDineroRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddInfoDineroRow(ByVal ValorMoneda As Decimal, ByVal DescripMoneda As String, ByVal AlmacenUds As Decimal, ByVal AlmacenValor As Decimal, ByVal StackUds As Decimal, ByVal StackValor As Decimal, ByVal FondoCaja As Decimal, ByVal AlarmaMinimo As Decimal, ByVal AlarmaMaximo As Decimal) As InfoDineroRow
            Dim rowInfoDineroRow As InfoDineroRow = CType(Me.NewRow,InfoDineroRow)
            Dim columnValuesArray() As Object = New Object() {ValorMoneda, DescripMoneda, AlmacenUds, AlmacenValor, StackUds, StackValor, FondoCaja, AlarmaMinimo, AlarmaMaximo}
            rowInfoDineroRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInfoDineroRow)
            Return rowInfoDineroRow
        End Function

        Public Function FindByValorMoneda(ByVal ValorMoneda As Decimal) As InfoDineroRow
            Return CType(Me.Rows.Find(New Object() {ValorMoneda}),InfoDineroRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InfoDineroDataTable = CType(MyBase.Clone,InfoDineroDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InfoDineroDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnValorMoneda = MyBase.Columns("ValorMoneda")
            Me.columnDescripMoneda = MyBase.Columns("DescripMoneda")
            Me.columnAlmacenUds = MyBase.Columns("AlmacenUds")
            Me.columnAlmacenValor = MyBase.Columns("AlmacenValor")
            Me.columnStackUds = MyBase.Columns("StackUds")
            Me.columnStackValor = MyBase.Columns("StackValor")
            Me.columnFondoCaja = MyBase.Columns("FondoCaja")
            Me.columnAlarmaMinimo = MyBase.Columns("AlarmaMinimo")
            Me.columnAlarmaMaximo = MyBase.Columns("AlarmaMaximo")
        End Sub

        Private Sub InitClass()
            Me.columnValorMoneda = New Global.System.Data.DataColumn("ValorMoneda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorMoneda)
            Me.columnDescripMoneda = New Global.System.Data.DataColumn("DescripMoneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripMoneda)
            Me.columnAlmacenUds = New Global.System.Data.DataColumn("AlmacenUds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacenUds)
            Me.columnAlmacenValor = New Global.System.Data.DataColumn("AlmacenValor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacenValor)
            Me.columnStackUds = New Global.System.Data.DataColumn("StackUds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStackUds)
            Me.columnStackValor = New Global.System.Data.DataColumn("StackValor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStackValor)
            Me.columnFondoCaja = New Global.System.Data.DataColumn("FondoCaja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFondoCaja)
            Me.columnAlarmaMinimo = New Global.System.Data.DataColumn("AlarmaMinimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarmaMinimo)
            Me.columnAlarmaMaximo = New Global.System.Data.DataColumn("AlarmaMaximo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarmaMaximo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValorMoneda}, true))
            Me.columnValorMoneda.AllowDBNull = false
        End Sub

        Public Function NewInfoDineroRow() As InfoDineroRow
            Return CType(Me.NewRow,InfoDineroRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InfoDineroRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InfoDineroRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent InfoDineroRowChanged(Me, New InfoDineroRowChangeEvent(CType(e.Row,InfoDineroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent InfoDineroRowChanging(Me, New InfoDineroRowChangeEvent(CType(e.Row,InfoDineroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent InfoDineroRowDeleted(Me, New InfoDineroRowChangeEvent(CType(e.Row,InfoDineroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InfoDineroRowDeleting(Me, New InfoDineroRowChangeEvent(CType(e.Row,InfoDineroRow), e.Action))
        End Sub

        Public Sub RemoveInfoDineroRow(ByVal row As InfoDineroRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class InfoDineroRow
        Inherits Global.System.Data.DataRow
        Private tableInfoDinero As InfoDineroDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInfoDinero = CType(Me.Table,InfoDineroDataTable)
        End Sub

        Public Property ValorMoneda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInfoDinero.ValorMonedaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValorMoneda' in table 'InfoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoDinero.ValorMonedaColumn) = value
            End Set
        End Property

        Public Function IsValorMonedaNull() As Boolean
            Return Me.IsNull(Me.tableInfoDinero.ValorMonedaColumn)
        End Function

        Public Sub SetValorMonedaNull()
            Me(Me.tableInfoDinero.ValorMonedaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property DescripMoneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoDinero.DescripMonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripMoneda' in table 'InfoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoDinero.DescripMonedaColumn) = value
            End Set
        End Property

        Public Function IsDescripMonedaNull() As Boolean
            Return Me.IsNull(Me.tableInfoDinero.DescripMonedaColumn)
        End Function

        Public Sub SetDescripMonedaNull()
            Me(Me.tableInfoDinero.DescripMonedaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AlmacenUds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInfoDinero.AlmacenUdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlmacenUds' in table 'InfoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoDinero.AlmacenUdsColumn) = value
            End Set
        End Property

        Public Function IsAlmacenUdsNull() As Boolean
            Return Me.IsNull(Me.tableInfoDinero.AlmacenUdsColumn)
        End Function

        Public Sub SetAlmacenUdsNull()
            Me(Me.tableInfoDinero.AlmacenUdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AlmacenValor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInfoDinero.AlmacenValorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlmacenValor' in table 'InfoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoDinero.AlmacenValorColumn) = value
            End Set
        End Property

        Public Function IsAlmacenValorNull() As Boolean
            Return Me.IsNull(Me.tableInfoDinero.AlmacenValorColumn)
        End Function

        Public Sub SetAlmacenValorNull()
            Me(Me.tableInfoDinero.AlmacenValorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property StackUds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInfoDinero.StackUdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StackUds' in table 'InfoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoDinero.StackUdsColumn) = value
            End Set
        End Property

        Public Function IsStackUdsNull() As Boolean
            Return Me.IsNull(Me.tableInfoDinero.StackUdsColumn)
        End Function

        Public Sub SetStackUdsNull()
            Me(Me.tableInfoDinero.StackUdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property StackValor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInfoDinero.StackValorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StackValor' in table 'InfoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoDinero.StackValorColumn) = value
            End Set
        End Property

        Public Function IsStackValorNull() As Boolean
            Return Me.IsNull(Me.tableInfoDinero.StackValorColumn)
        End Function

        Public Sub SetStackValorNull()
            Me(Me.tableInfoDinero.StackValorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property FondoCaja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInfoDinero.FondoCajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FondoCaja' in table 'InfoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoDinero.FondoCajaColumn) = value
            End Set
        End Property

        Public Function IsFondoCajaNull() As Boolean
            Return Me.IsNull(Me.tableInfoDinero.FondoCajaColumn)
        End Function

        Public Sub SetFondoCajaNull()
            Me(Me.tableInfoDinero.FondoCajaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AlarmaMinimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInfoDinero.AlarmaMinimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlarmaMinimo' in table 'InfoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoDinero.AlarmaMinimoColumn) = value
            End Set
        End Property

        Public Function IsAlarmaMinimoNull() As Boolean
            Return Me.IsNull(Me.tableInfoDinero.AlarmaMinimoColumn)
        End Function

        Public Sub SetAlarmaMinimoNull()
            Me(Me.tableInfoDinero.AlarmaMinimoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AlarmaMaximo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInfoDinero.AlarmaMaximoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlarmaMaximo' in table 'InfoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoDinero.AlarmaMaximoColumn) = value
            End Set
        End Property

        Public Function IsAlarmaMaximoNull() As Boolean
            Return Me.IsNull(Me.tableInfoDinero.AlarmaMaximoColumn)
        End Function

        Public Sub SetAlarmaMaximoNull()
            Me(Me.tableInfoDinero.AlarmaMaximoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class InfoDineroRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As InfoDineroRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As InfoDineroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As InfoDineroRow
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

    Partial Public Class CambioDataTable
        Inherits Global.System.Data.TypedTableBase(Of CambioRow)
        Private columnValorMoneda As Global.System.Data.DataColumn
        Private columnDescripMoneda As Global.System.Data.DataColumn
        Private columnAlmacenUds As Global.System.Data.DataColumn
        Private columnCambio As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cambio"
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

        Public ReadOnly Property ValorMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorMoneda
            End Get
        End Property

        Public ReadOnly Property DescripMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripMoneda
            End Get
        End Property

        Public ReadOnly Property AlmacenUdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacenUds
            End Get
        End Property

        Public ReadOnly Property CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambio
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CambioRow
            Get
                Return CType(Me.Rows(index),CambioRow)
            End Get
        End Property

        Public Event CambioRowChanging As CambioRowChangeEventHandler

        Public Event CambioRowChanged As CambioRowChangeEventHandler

        Public Event CambioRowDeleting As CambioRowChangeEventHandler

        Public Event CambioRowDeleted As CambioRowChangeEventHandler

        Public Overloads Sub AddCambioRow(ByVal row As CambioRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCambioRow(ByVal ValorMoneda As Decimal, ByVal DescripMoneda As String, ByVal AlmacenUds As Decimal, ByVal Cambio As Decimal) As CambioRow
            Dim rowCambioRow As CambioRow = CType(Me.NewRow,CambioRow)
            Dim columnValuesArray() As Object = New Object() {ValorMoneda, DescripMoneda, AlmacenUds, Cambio}
            rowCambioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCambioRow)
            Return rowCambioRow
        End Function

        Public Function FindByValorMoneda(ByVal ValorMoneda As Decimal) As CambioRow
            Return CType(Me.Rows.Find(New Object() {ValorMoneda}),CambioRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CambioDataTable = CType(MyBase.Clone,CambioDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CambioDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnValorMoneda = MyBase.Columns("ValorMoneda")
            Me.columnDescripMoneda = MyBase.Columns("DescripMoneda")
            Me.columnAlmacenUds = MyBase.Columns("AlmacenUds")
            Me.columnCambio = MyBase.Columns("Cambio")
        End Sub

        Private Sub InitClass()
            Me.columnValorMoneda = New Global.System.Data.DataColumn("ValorMoneda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorMoneda)
            Me.columnDescripMoneda = New Global.System.Data.DataColumn("DescripMoneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripMoneda)
            Me.columnAlmacenUds = New Global.System.Data.DataColumn("AlmacenUds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacenUds)
            Me.columnCambio = New Global.System.Data.DataColumn("Cambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValorMoneda}, true))
            Me.columnValorMoneda.AllowDBNull = false
        End Sub

        Public Function NewCambioRow() As CambioRow
            Return CType(Me.NewRow,CambioRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CambioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CambioRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CambioRowChanged(Me, New CambioRowChangeEvent(CType(e.Row,CambioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CambioRowChanging(Me, New CambioRowChangeEvent(CType(e.Row,CambioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CambioRowDeleted(Me, New CambioRowChangeEvent(CType(e.Row,CambioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CambioRowDeleting(Me, New CambioRowChangeEvent(CType(e.Row,CambioRow), e.Action))
        End Sub

        Public Sub RemoveCambioRow(ByVal row As CambioRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CambioRow
        Inherits Global.System.Data.DataRow
        Private tableCambio As CambioDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCambio = CType(Me.Table,CambioDataTable)
        End Sub

        Public Property ValorMoneda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambio.ValorMonedaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValorMoneda' in table 'Cambio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambio.ValorMonedaColumn) = value
            End Set
        End Property

        Public Function IsValorMonedaNull() As Boolean
            Return Me.IsNull(Me.tableCambio.ValorMonedaColumn)
        End Function

        Public Sub SetValorMonedaNull()
            Me(Me.tableCambio.ValorMonedaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property DescripMoneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableCambio.DescripMonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripMoneda' in table 'Cambio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambio.DescripMonedaColumn) = value
            End Set
        End Property

        Public Function IsDescripMonedaNull() As Boolean
            Return Me.IsNull(Me.tableCambio.DescripMonedaColumn)
        End Function

        Public Sub SetDescripMonedaNull()
            Me(Me.tableCambio.DescripMonedaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AlmacenUds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambio.AlmacenUdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlmacenUds' in table 'Cambio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambio.AlmacenUdsColumn) = value
            End Set
        End Property

        Public Function IsAlmacenUdsNull() As Boolean
            Return Me.IsNull(Me.tableCambio.AlmacenUdsColumn)
        End Function

        Public Sub SetAlmacenUdsNull()
            Me(Me.tableCambio.AlmacenUdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Cambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCambio.CambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambio' in table 'Cambio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCambio.CambioColumn) = value
            End Set
        End Property

        Public Function IsCambioNull() As Boolean
            Return Me.IsNull(Me.tableCambio.CambioColumn)
        End Function

        Public Sub SetCambioNull()
            Me(Me.tableCambio.CambioColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class CambioRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CambioRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CambioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CambioRow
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

    Partial Public Class ArqueoDineroDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArqueoDineroRow)
        Private columnValorMoneda As Global.System.Data.DataColumn
        Private columnDescripMoneda As Global.System.Data.DataColumn
        Private columnAlmacenUds As Global.System.Data.DataColumn
        Private columnFondoCaja As Global.System.Data.DataColumn
        Private columnCobrar As Global.System.Data.DataColumn
        Private columnPagar As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ArqueoDinero"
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

        Public ReadOnly Property ValorMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorMoneda
            End Get
        End Property

        Public ReadOnly Property DescripMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripMoneda
            End Get
        End Property

        Public ReadOnly Property AlmacenUdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacenUds
            End Get
        End Property

        Public ReadOnly Property FondoCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFondoCaja
            End Get
        End Property

        Public ReadOnly Property CobrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCobrar
            End Get
        End Property

        Public ReadOnly Property PagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagar
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ArqueoDineroRow
            Get
                Return CType(Me.Rows(index),ArqueoDineroRow)
            End Get
        End Property

        Public Event ArqueoDineroRowChanging As ArqueoDineroRowChangeEventHandler

        Public Event ArqueoDineroRowChanged As ArqueoDineroRowChangeEventHandler

        Public Event ArqueoDineroRowDeleting As ArqueoDineroRowChangeEventHandler

        Public Event ArqueoDineroRowDeleted As ArqueoDineroRowChangeEventHandler

        Public Overloads Sub AddArqueoDineroRow(ByVal row As ArqueoDineroRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddArqueoDineroRow(ByVal ValorMoneda As Decimal, ByVal DescripMoneda As String, ByVal AlmacenUds As Decimal, ByVal FondoCaja As Decimal, ByVal Cobrar As Decimal, ByVal Pagar As Decimal) As ArqueoDineroRow
            Dim rowArqueoDineroRow As ArqueoDineroRow = CType(Me.NewRow,ArqueoDineroRow)
            Dim columnValuesArray() As Object = New Object() {ValorMoneda, DescripMoneda, AlmacenUds, FondoCaja, Cobrar, Pagar}
            rowArqueoDineroRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArqueoDineroRow)
            Return rowArqueoDineroRow
        End Function

        Public Function FindByValorMoneda(ByVal ValorMoneda As Decimal) As ArqueoDineroRow
            Return CType(Me.Rows.Find(New Object() {ValorMoneda}),ArqueoDineroRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArqueoDineroDataTable = CType(MyBase.Clone,ArqueoDineroDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArqueoDineroDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnValorMoneda = MyBase.Columns("ValorMoneda")
            Me.columnDescripMoneda = MyBase.Columns("DescripMoneda")
            Me.columnAlmacenUds = MyBase.Columns("AlmacenUds")
            Me.columnFondoCaja = MyBase.Columns("FondoCaja")
            Me.columnCobrar = MyBase.Columns("Cobrar")
            Me.columnPagar = MyBase.Columns("Pagar")
        End Sub

        Private Sub InitClass()
            Me.columnValorMoneda = New Global.System.Data.DataColumn("ValorMoneda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorMoneda)
            Me.columnDescripMoneda = New Global.System.Data.DataColumn("DescripMoneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripMoneda)
            Me.columnAlmacenUds = New Global.System.Data.DataColumn("AlmacenUds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacenUds)
            Me.columnFondoCaja = New Global.System.Data.DataColumn("FondoCaja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFondoCaja)
            Me.columnCobrar = New Global.System.Data.DataColumn("Cobrar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCobrar)
            Me.columnPagar = New Global.System.Data.DataColumn("Pagar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValorMoneda}, true))
            Me.columnValorMoneda.AllowDBNull = false
        End Sub

        Public Function NewArqueoDineroRow() As ArqueoDineroRow
            Return CType(Me.NewRow,ArqueoDineroRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArqueoDineroRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArqueoDineroRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ArqueoDineroRowChanged(Me, New ArqueoDineroRowChangeEvent(CType(e.Row,ArqueoDineroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ArqueoDineroRowChanging(Me, New ArqueoDineroRowChangeEvent(CType(e.Row,ArqueoDineroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ArqueoDineroRowDeleted(Me, New ArqueoDineroRowChangeEvent(CType(e.Row,ArqueoDineroRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ArqueoDineroRowDeleting(Me, New ArqueoDineroRowChangeEvent(CType(e.Row,ArqueoDineroRow), e.Action))
        End Sub

        Public Sub RemoveArqueoDineroRow(ByVal row As ArqueoDineroRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ArqueoDineroRow
        Inherits Global.System.Data.DataRow
        Private tableArqueoDinero As ArqueoDineroDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArqueoDinero = CType(Me.Table,ArqueoDineroDataTable)
        End Sub

        Public Property ValorMoneda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArqueoDinero.ValorMonedaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValorMoneda' in table 'ArqueoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArqueoDinero.ValorMonedaColumn) = value
            End Set
        End Property

        Public Function IsValorMonedaNull() As Boolean
            Return Me.IsNull(Me.tableArqueoDinero.ValorMonedaColumn)
        End Function

        Public Sub SetValorMonedaNull()
            Me(Me.tableArqueoDinero.ValorMonedaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property DescripMoneda() As String
            Get
                Try 
                    Return CType(Me(Me.tableArqueoDinero.DescripMonedaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripMoneda' in table 'ArqueoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArqueoDinero.DescripMonedaColumn) = value
            End Set
        End Property

        Public Function IsDescripMonedaNull() As Boolean
            Return Me.IsNull(Me.tableArqueoDinero.DescripMonedaColumn)
        End Function

        Public Sub SetDescripMonedaNull()
            Me(Me.tableArqueoDinero.DescripMonedaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AlmacenUds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArqueoDinero.AlmacenUdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlmacenUds' in table 'ArqueoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArqueoDinero.AlmacenUdsColumn) = value
            End Set
        End Property

        Public Function IsAlmacenUdsNull() As Boolean
            Return Me.IsNull(Me.tableArqueoDinero.AlmacenUdsColumn)
        End Function

        Public Sub SetAlmacenUdsNull()
            Me(Me.tableArqueoDinero.AlmacenUdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property FondoCaja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArqueoDinero.FondoCajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FondoCaja' in table 'ArqueoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArqueoDinero.FondoCajaColumn) = value
            End Set
        End Property

        Public Function IsFondoCajaNull() As Boolean
            Return Me.IsNull(Me.tableArqueoDinero.FondoCajaColumn)
        End Function

        Public Sub SetFondoCajaNull()
            Me(Me.tableArqueoDinero.FondoCajaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Cobrar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArqueoDinero.CobrarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cobrar' in table 'ArqueoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArqueoDinero.CobrarColumn) = value
            End Set
        End Property

        Public Function IsCobrarNull() As Boolean
            Return Me.IsNull(Me.tableArqueoDinero.CobrarColumn)
        End Function

        Public Sub SetCobrarNull()
            Me(Me.tableArqueoDinero.CobrarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Pagar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArqueoDinero.PagarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pagar' in table 'ArqueoDinero' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArqueoDinero.PagarColumn) = value
            End Set
        End Property

        Public Function IsPagarNull() As Boolean
            Return Me.IsNull(Me.tableArqueoDinero.PagarColumn)
        End Function

        Public Sub SetPagarNull()
            Me(Me.tableArqueoDinero.PagarColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class ArqueoDineroRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ArqueoDineroRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ArqueoDineroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ArqueoDineroRow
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
