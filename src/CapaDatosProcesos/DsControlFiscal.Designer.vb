Option Strict Off
Option Explicit On

' The typed DataSet DsControlFiscal: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsControlFiscal
    Inherits Global.System.Data.DataSet

    Private tableControlFiscal_ResultadoFirma As ControlFiscal_ResultadoFirmaDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ControlFiscal_ResultadoFirma() As ControlFiscal_ResultadoFirmaDataTable
        Get
            Return Me.tableControlFiscal_ResultadoFirma
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsControlFiscal = CType(MyBase.Clone,DsControlFiscal)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableControlFiscal_ResultadoFirma = CType(MyBase.Tables("ControlFiscal_ResultadoFirma"),ControlFiscal_ResultadoFirmaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableControlFiscal_ResultadoFirma) Is Nothing) Then
                Me.tableControlFiscal_ResultadoFirma.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsControlFiscal"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsControlFiscal.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableControlFiscal_ResultadoFirma = New ControlFiscal_ResultadoFirmaDataTable()
        MyBase.Tables.Add(Me.tableControlFiscal_ResultadoFirma)
    End Sub

    Public Delegate Sub ControlFiscal_ResultadoFirmaRowChangeEventHandler(ByVal sender As Object, ByVal e As ControlFiscal_ResultadoFirmaRowChangeEvent)

    Partial Public Class ControlFiscal_ResultadoFirmaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ControlFiscal_ResultadoFirmaRow)
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNumero As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnSerializacion As Global.System.Data.DataColumn
        Private columnEstadoFactura As Global.System.Data.DataColumn
        Private columnNIF As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ControlFiscal_ResultadoFirma"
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

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property SerializacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerializacion
            End Get
        End Property

        Public ReadOnly Property EstadoFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoFactura
            End Get
        End Property

        Public ReadOnly Property NIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIF
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ControlFiscal_ResultadoFirmaRow
            Get
                Return CType(Me.Rows(index),ControlFiscal_ResultadoFirmaRow)
            End Get
        End Property

        Public Event ControlFiscal_ResultadoFirmaRowChanging As ControlFiscal_ResultadoFirmaRowChangeEventHandler

        Public Event ControlFiscal_ResultadoFirmaRowChanged As ControlFiscal_ResultadoFirmaRowChangeEventHandler

        Public Event ControlFiscal_ResultadoFirmaRowDeleting As ControlFiscal_ResultadoFirmaRowChangeEventHandler

        Public Event ControlFiscal_ResultadoFirmaRowDeleted As ControlFiscal_ResultadoFirmaRowChangeEventHandler

        Public Overloads Sub AddControlFiscal_ResultadoFirmaRow(ByVal row As ControlFiscal_ResultadoFirmaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddControlFiscal_ResultadoFirmaRow(ByVal Serie As String, ByVal Numero As String, ByVal Fecha As Date, ByVal Serializacion As String, ByVal EstadoFactura As Integer, ByVal NIF As String) As ControlFiscal_ResultadoFirmaRow
            Dim rowControlFiscal_ResultadoFirmaRow As ControlFiscal_ResultadoFirmaRow = CType(Me.NewRow,ControlFiscal_ResultadoFirmaRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Numero, Fecha, Serializacion, EstadoFactura, NIF}
            rowControlFiscal_ResultadoFirmaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowControlFiscal_ResultadoFirmaRow)
            Return rowControlFiscal_ResultadoFirmaRow
        End Function

        Public Function FindBySerieNumero(ByVal Serie As String, ByVal Numero As String) As ControlFiscal_ResultadoFirmaRow
            Return CType(Me.Rows.Find(New Object() {Serie, Numero}),ControlFiscal_ResultadoFirmaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ControlFiscal_ResultadoFirmaDataTable = CType(MyBase.Clone,ControlFiscal_ResultadoFirmaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ControlFiscal_ResultadoFirmaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnSerializacion = MyBase.Columns("Serializacion")
            Me.columnEstadoFactura = MyBase.Columns("EstadoFactura")
            Me.columnNIF = MyBase.Columns("NIF")
        End Sub

        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnSerializacion = New Global.System.Data.DataColumn("Serializacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerializacion)
            Me.columnEstadoFactura = New Global.System.Data.DataColumn("EstadoFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoFactura)
            Me.columnNIF = New Global.System.Data.DataColumn("NIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIF)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNumero}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnNumero.AllowDBNull = false
        End Sub

        Public Function NewControlFiscal_ResultadoFirmaRow() As ControlFiscal_ResultadoFirmaRow
            Return CType(Me.NewRow,ControlFiscal_ResultadoFirmaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ControlFiscal_ResultadoFirmaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ControlFiscal_ResultadoFirmaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ControlFiscal_ResultadoFirmaRowChanged(Me, New ControlFiscal_ResultadoFirmaRowChangeEvent(CType(e.Row,ControlFiscal_ResultadoFirmaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ControlFiscal_ResultadoFirmaRowChanging(Me, New ControlFiscal_ResultadoFirmaRowChangeEvent(CType(e.Row,ControlFiscal_ResultadoFirmaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ControlFiscal_ResultadoFirmaRowDeleted(Me, New ControlFiscal_ResultadoFirmaRowChangeEvent(CType(e.Row,ControlFiscal_ResultadoFirmaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ControlFiscal_ResultadoFirmaRowDeleting(Me, New ControlFiscal_ResultadoFirmaRowChangeEvent(CType(e.Row,ControlFiscal_ResultadoFirmaRow), e.Action))
        End Sub

        Public Sub RemoveControlFiscal_ResultadoFirmaRow(ByVal row As ControlFiscal_ResultadoFirmaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ControlFiscal_ResultadoFirmaRow
        Inherits Global.System.Data.DataRow
        Private tableControlFiscal_ResultadoFirma As ControlFiscal_ResultadoFirmaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableControlFiscal_ResultadoFirma = CType(Me.Table,ControlFiscal_ResultadoFirmaDataTable)
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableControlFiscal_ResultadoFirma.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'ControlFiscal_ResultadoFirma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControlFiscal_ResultadoFirma.SerieColumn) = value
            End Set
        End Property

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableControlFiscal_ResultadoFirma.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableControlFiscal_ResultadoFirma.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Numero() As String
            Get
                Try 
                    Return CType(Me(Me.tableControlFiscal_ResultadoFirma.NumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'ControlFiscal_ResultadoFirma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControlFiscal_ResultadoFirma.NumeroColumn) = value
            End Set
        End Property

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableControlFiscal_ResultadoFirma.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableControlFiscal_ResultadoFirma.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableControlFiscal_ResultadoFirma.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'ControlFiscal_ResultadoFirma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControlFiscal_ResultadoFirma.FechaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableControlFiscal_ResultadoFirma.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableControlFiscal_ResultadoFirma.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Serializacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableControlFiscal_ResultadoFirma.SerializacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serializacion' in table 'ControlFiscal_ResultadoFirma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControlFiscal_ResultadoFirma.SerializacionColumn) = value
            End Set
        End Property

        Public Function IsSerializacionNull() As Boolean
            Return Me.IsNull(Me.tableControlFiscal_ResultadoFirma.SerializacionColumn)
        End Function

        Public Sub SetSerializacionNull()
            Me(Me.tableControlFiscal_ResultadoFirma.SerializacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property EstadoFactura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableControlFiscal_ResultadoFirma.EstadoFacturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstadoFactura' in table 'ControlFiscal_ResultadoFirma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControlFiscal_ResultadoFirma.EstadoFacturaColumn) = value
            End Set
        End Property

        Public Function IsEstadoFacturaNull() As Boolean
            Return Me.IsNull(Me.tableControlFiscal_ResultadoFirma.EstadoFacturaColumn)
        End Function

        Public Sub SetEstadoFacturaNull()
            Me(Me.tableControlFiscal_ResultadoFirma.EstadoFacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property NIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableControlFiscal_ResultadoFirma.NIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIF' in table 'ControlFiscal_ResultadoFirma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControlFiscal_ResultadoFirma.NIFColumn) = value
            End Set
        End Property

        Public Function IsNIFNull() As Boolean
            Return Me.IsNull(Me.tableControlFiscal_ResultadoFirma.NIFColumn)
        End Function

        Public Sub SetNIFNull()
            Me(Me.tableControlFiscal_ResultadoFirma.NIFColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class ControlFiscal_ResultadoFirmaRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ControlFiscal_ResultadoFirmaRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ControlFiscal_ResultadoFirmaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ControlFiscal_ResultadoFirmaRow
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
