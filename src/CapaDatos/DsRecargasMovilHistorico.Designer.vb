Option Strict Off
Option Explicit On

' Typed DataSet DsRecargasMovilHistorico: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsRecargasMovilHistorico
    Inherits Global.System.Data.DataSet

    Private tableRecargasMovil_Historico As RecargasMovil_HistoricoDataTable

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
    Public ReadOnly Property RecargasMovil_Historico() As RecargasMovil_HistoricoDataTable
        Get
            Return Me.tableRecargasMovil_Historico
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
        Dim cln As DsRecargasMovilHistorico = CType(MyBase.Clone,DsRecargasMovilHistorico)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRecargasMovil_Historico = CType(MyBase.Tables("RecargasMovil_Historico"),RecargasMovil_HistoricoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecargasMovil_Historico) Is Nothing) Then
                Me.tableRecargasMovil_Historico.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsRecargasMovilHistorico"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsRecargasMovilHistorico.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRecargasMovil_Historico = New RecargasMovil_HistoricoDataTable()
        MyBase.Tables.Add(Me.tableRecargasMovil_Historico)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub RecargasMovil_HistoricoRowChangeEventHandler(ByVal sender As Object, ByVal e As RecargasMovil_HistoricoRowChangeEvent)

    Partial Public Class RecargasMovil_HistoricoDataTable
        Inherits Global.System.Data.TypedTableBase(Of RecargasMovil_HistoricoRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnMovimiento As Global.System.Data.DataColumn

        Private columnOperacion As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnOperador As Global.System.Data.DataColumn

        Private columnTelefono As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnReferencia As Global.System.Data.DataColumn

        Private columnReferenciaLocal As Global.System.Data.DataColumn

        Private columnReferenciaLocalCliente As Global.System.Data.DataColumn

        Private columnReferenciaAnul As Global.System.Data.DataColumn

        Private columnTelefono_ATC As Global.System.Data.DataColumn

        Private columnAnulada As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RecargasMovil_Historico"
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property MovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovimiento
            End Get
        End Property

        Public ReadOnly Property OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperacion
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property OperadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperador
            End Get
        End Property

        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property

        Public ReadOnly Property ReferenciaLocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenciaLocal
            End Get
        End Property

        Public ReadOnly Property ReferenciaLocalClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenciaLocalCliente
            End Get
        End Property

        Public ReadOnly Property ReferenciaAnulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenciaAnul
            End Get
        End Property

        Public ReadOnly Property Telefono_ATCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono_ATC
            End Get
        End Property

        Public ReadOnly Property AnuladaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulada
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RecargasMovil_HistoricoRow
            Get
                Return CType(Me.Rows(index),RecargasMovil_HistoricoRow)
            End Get
        End Property

        Public Event RecargasMovil_HistoricoRowChanging As RecargasMovil_HistoricoRowChangeEventHandler

        Public Event RecargasMovil_HistoricoRowChanged As RecargasMovil_HistoricoRowChangeEventHandler

        Public Event RecargasMovil_HistoricoRowDeleting As RecargasMovil_HistoricoRowChangeEventHandler

        Public Event RecargasMovil_HistoricoRowDeleted As RecargasMovil_HistoricoRowChangeEventHandler

        Public Overloads Sub AddRecargasMovil_HistoricoRow(ByVal row As RecargasMovil_HistoricoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddRecargasMovil_HistoricoRow(ByVal Terminal As Decimal, ByVal Movimiento As Decimal, ByVal Operacion As Decimal, ByVal Fecha As Date, ByVal Operador As Decimal, ByVal Telefono As String, ByVal Importe As Decimal, ByVal Referencia As String, ByVal ReferenciaLocal As String, ByVal ReferenciaLocalCliente As String, ByVal ReferenciaAnul As String, ByVal Telefono_ATC As String, ByVal Anulada As Boolean) As RecargasMovil_HistoricoRow
            Dim rowRecargasMovil_HistoricoRow As RecargasMovil_HistoricoRow = CType(Me.NewRow,RecargasMovil_HistoricoRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Movimiento, Operacion, Fecha, Operador, Telefono, Importe, Referencia, ReferenciaLocal, ReferenciaLocalCliente, ReferenciaAnul, Telefono_ATC, Anulada}
            rowRecargasMovil_HistoricoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRecargasMovil_HistoricoRow)
            Return rowRecargasMovil_HistoricoRow
        End Function

        Public Function FindByMovimientoTerminal(ByVal Movimiento As Decimal, ByVal Terminal As Decimal) As RecargasMovil_HistoricoRow
            Return CType(Me.Rows.Find(New Object() {Movimiento, Terminal}),RecargasMovil_HistoricoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RecargasMovil_HistoricoDataTable = CType(MyBase.Clone,RecargasMovil_HistoricoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RecargasMovil_HistoricoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnMovimiento = MyBase.Columns("Movimiento")
            Me.columnOperacion = MyBase.Columns("Operacion")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnOperador = MyBase.Columns("Operador")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnReferenciaLocal = MyBase.Columns("ReferenciaLocal")
            Me.columnReferenciaLocalCliente = MyBase.Columns("ReferenciaLocalCliente")
            Me.columnReferenciaAnul = MyBase.Columns("ReferenciaAnul")
            Me.columnTelefono_ATC = MyBase.Columns("Telefono_ATC")
            Me.columnAnulada = MyBase.Columns("Anulada")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnMovimiento = New Global.System.Data.DataColumn("Movimiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovimiento)
            Me.columnOperacion = New Global.System.Data.DataColumn("Operacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperacion)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnOperador = New Global.System.Data.DataColumn("Operador", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperador)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnReferenciaLocal = New Global.System.Data.DataColumn("ReferenciaLocal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenciaLocal)
            Me.columnReferenciaLocalCliente = New Global.System.Data.DataColumn("ReferenciaLocalCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenciaLocalCliente)
            Me.columnReferenciaAnul = New Global.System.Data.DataColumn("ReferenciaAnul", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenciaAnul)
            Me.columnTelefono_ATC = New Global.System.Data.DataColumn("Telefono_ATC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono_ATC)
            Me.columnAnulada = New Global.System.Data.DataColumn("Anulada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulada)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMovimiento, Me.columnTerminal}, true))
            Me.columnMovimiento.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewRecargasMovil_HistoricoRow() As RecargasMovil_HistoricoRow
            Return CType(Me.NewRow,RecargasMovil_HistoricoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RecargasMovil_HistoricoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RecargasMovil_HistoricoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RecargasMovil_HistoricoRowChanged(Me, New RecargasMovil_HistoricoRowChangeEvent(CType(e.Row,RecargasMovil_HistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RecargasMovil_HistoricoRowChanging(Me, New RecargasMovil_HistoricoRowChangeEvent(CType(e.Row,RecargasMovil_HistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RecargasMovil_HistoricoRowDeleted(Me, New RecargasMovil_HistoricoRowChangeEvent(CType(e.Row,RecargasMovil_HistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RecargasMovil_HistoricoRowDeleting(Me, New RecargasMovil_HistoricoRowChangeEvent(CType(e.Row,RecargasMovil_HistoricoRow), e.Action))
        End Sub

        Public Sub RemoveRecargasMovil_HistoricoRow(ByVal row As RecargasMovil_HistoricoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RecargasMovil_HistoricoRow
        Inherits Global.System.Data.DataRow

        Private tableRecargasMovil_Historico As RecargasMovil_HistoricoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRecargasMovil_Historico = CType(Me.Table,RecargasMovil_HistoricoDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecargasMovil_Historico.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'RecargasMovil_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecargasMovil_Historico.TerminalColumn) = value
            End Set
        End Property

        Public Property Operacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecargasMovil_Historico.OperacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Operacion' in table 'RecargasMovil_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecargasMovil_Historico.OperacionColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRecargasMovil_Historico.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'RecargasMovil_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecargasMovil_Historico.FechaColumn) = value
            End Set
        End Property

        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecargasMovil_Historico.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono' in table 'RecargasMovil_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecargasMovil_Historico.TelefonoColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRecargasMovil_Historico.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'RecargasMovil_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecargasMovil_Historico.ImporteColumn) = value
            End Set
        End Property

        Public Property Referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableRecargasMovil_Historico.ReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referencia' in table 'RecargasMovil_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecargasMovil_Historico.ReferenciaColumn) = value
            End Set
        End Property

        Public Property Anulada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRecargasMovil_Historico.AnuladaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anulada' in table 'RecargasMovil_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecargasMovil_Historico.AnuladaColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableRecargasMovil_Historico.TerminalColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableRecargasMovil_Historico.FechaColumn)
        End Function
    End Class

    Public Class RecargasMovil_HistoricoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RecargasMovil_HistoricoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RecargasMovil_HistoricoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RecargasMovil_HistoricoRow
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
