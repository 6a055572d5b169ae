Option Strict Off
Option Explicit On

' Typed DataSet DsSMARTtill: the cash-recycler (SMARTtill) transactions the discrepancy screen
' lists and the denomination breakdown table its breakdown screen binds, in the designer's shape
' from the forms' grids (the breakdown grid names no column).

Partial Public Class DsSMARTtill
    Inherits Global.System.Data.DataSet

    Private tableTablaTransacciones As TablaTransaccionesDataTable

    Private tableTablaDesglose As TablaDesgloseDataTable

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
    Public ReadOnly Property TablaTransacciones() As TablaTransaccionesDataTable
        Get
            Return Me.tableTablaTransacciones
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TablaDesglose() As TablaDesgloseDataTable
        Get
            Return Me.tableTablaDesglose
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
        Dim cln As DsSMARTtill = CType(MyBase.Clone,DsSMARTtill)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTablaTransacciones = CType(MyBase.Tables("TablaTransacciones"),TablaTransaccionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTablaTransacciones) Is Nothing) Then
                Me.tableTablaTransacciones.InitVars
            End If
        End If
        Me.tableTablaDesglose = CType(MyBase.Tables("TablaDesglose"),TablaDesgloseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTablaDesglose) Is Nothing) Then
                Me.tableTablaDesglose.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsSMARTtill"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSMARTtill.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTablaTransacciones = New TablaTransaccionesDataTable()
        MyBase.Tables.Add(Me.tableTablaTransacciones)
        Me.tableTablaDesglose = New TablaDesgloseDataTable()
        MyBase.Tables.Add(Me.tableTablaDesglose)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub TablaTransaccionesRowChangeEventHandler(ByVal sender As Object, ByVal e As TablaTransaccionesRowChangeEvent)

    Public Delegate Sub TablaDesgloseRowChangeEventHandler(ByVal sender As Object, ByVal e As TablaDesgloseRowChangeEvent)

    Partial Public Class TablaTransaccionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TablaTransaccionesRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnIdTransaccion As Global.System.Data.DataColumn

        Private columnIdTipo As Global.System.Data.DataColumn

        Private columnDocumentoTipo As Global.System.Data.DataColumn

        Private columnDocumentoNumero As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnImporteEfectivo As Global.System.Data.DataColumn

        Private columnHayDiscrepancia As Global.System.Data.DataColumn

        Private columnValorDiscrepancia As Global.System.Data.DataColumn

        Private columnEmpleadoCodigo As Global.System.Data.DataColumn

        Private columnEmpleadoNombre As Global.System.Data.DataColumn

        Private columnEsCorrecion As Global.System.Data.DataColumn

        Private columnTotalReal As Global.System.Data.DataColumn

        Private columnHora As Global.System.Data.DataColumn

        Private columnEsBulk As Global.System.Data.DataColumn

        Private columnFinalizada As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TablaTransacciones"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property IdTransaccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTransaccion
            End Get
        End Property

        Public ReadOnly Property IdTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdTipo
            End Get
        End Property

        Public ReadOnly Property DocumentoTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoTipo
            End Get
        End Property

        Public ReadOnly Property DocumentoNumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentoNumero
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property ImporteEfectivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteEfectivo
            End Get
        End Property

        Public ReadOnly Property HayDiscrepanciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHayDiscrepancia
            End Get
        End Property

        Public ReadOnly Property ValorDiscrepanciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorDiscrepancia
            End Get
        End Property

        Public ReadOnly Property EmpleadoCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoCodigo
            End Get
        End Property

        Public ReadOnly Property EmpleadoNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleadoNombre
            End Get
        End Property

        Public ReadOnly Property EsCorrecionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsCorrecion
            End Get
        End Property

        Public ReadOnly Property TotalRealColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalReal
            End Get
        End Property

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property EsBulkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsBulk
            End Get
        End Property

        Public ReadOnly Property FinalizadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalizada
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TablaTransaccionesRow
            Get
                Return CType(Me.Rows(index),TablaTransaccionesRow)
            End Get
        End Property

        Public Event TablaTransaccionesRowChanging As TablaTransaccionesRowChangeEventHandler

        Public Event TablaTransaccionesRowChanged As TablaTransaccionesRowChangeEventHandler

        Public Event TablaTransaccionesRowDeleting As TablaTransaccionesRowChangeEventHandler

        Public Event TablaTransaccionesRowDeleted As TablaTransaccionesRowChangeEventHandler

        Public Overloads Sub AddTablaTransaccionesRow(ByVal row As TablaTransaccionesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTablaTransaccionesRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Turno As Decimal, ByVal Linea As Decimal, ByVal IdTransaccion As String, ByVal IdTipo As Decimal, ByVal DocumentoTipo As Decimal, ByVal DocumentoNumero As Decimal, ByVal Descripcion As String, ByVal ImporteEfectivo As Decimal, ByVal HayDiscrepancia As Boolean, ByVal ValorDiscrepancia As Decimal, ByVal EmpleadoCodigo As Decimal, ByVal EmpleadoNombre As String, ByVal EsCorrecion As Boolean, ByVal TotalReal As Decimal, ByVal Hora As Date, ByVal EsBulk As Boolean, ByVal Finalizada As Boolean) As TablaTransaccionesRow
            Dim rowTablaTransaccionesRow As TablaTransaccionesRow = CType(Me.NewRow,TablaTransaccionesRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Turno, Linea, IdTransaccion, IdTipo, DocumentoTipo, DocumentoNumero, Descripcion, ImporteEfectivo, HayDiscrepancia, ValorDiscrepancia, EmpleadoCodigo, EmpleadoNombre, EsCorrecion, TotalReal, Hora, EsBulk, Finalizada}
            rowTablaTransaccionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTablaTransaccionesRow)
            Return rowTablaTransaccionesRow
        End Function

        Public Function FindByTerminalFechaTurnoLinea(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Turno As Decimal, ByVal Linea As Decimal) As TablaTransaccionesRow
            Return CType(Me.Rows.Find(New Object() {Terminal, Fecha, Turno, Linea}),TablaTransaccionesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TablaTransaccionesDataTable = CType(MyBase.Clone,TablaTransaccionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TablaTransaccionesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnIdTransaccion = MyBase.Columns("IdTransaccion")
            Me.columnIdTipo = MyBase.Columns("IdTipo")
            Me.columnDocumentoTipo = MyBase.Columns("DocumentoTipo")
            Me.columnDocumentoNumero = MyBase.Columns("DocumentoNumero")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnImporteEfectivo = MyBase.Columns("ImporteEfectivo")
            Me.columnHayDiscrepancia = MyBase.Columns("HayDiscrepancia")
            Me.columnValorDiscrepancia = MyBase.Columns("ValorDiscrepancia")
            Me.columnEmpleadoCodigo = MyBase.Columns("EmpleadoCodigo")
            Me.columnEmpleadoNombre = MyBase.Columns("EmpleadoNombre")
            Me.columnEsCorrecion = MyBase.Columns("EsCorrecion")
            Me.columnTotalReal = MyBase.Columns("TotalReal")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnEsBulk = MyBase.Columns("EsBulk")
            Me.columnFinalizada = MyBase.Columns("Finalizada")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnIdTransaccion = New Global.System.Data.DataColumn("IdTransaccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTransaccion)
            Me.columnIdTipo = New Global.System.Data.DataColumn("IdTipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdTipo)
            Me.columnDocumentoTipo = New Global.System.Data.DataColumn("DocumentoTipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoTipo)
            Me.columnDocumentoNumero = New Global.System.Data.DataColumn("DocumentoNumero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentoNumero)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnImporteEfectivo = New Global.System.Data.DataColumn("ImporteEfectivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteEfectivo)
            Me.columnHayDiscrepancia = New Global.System.Data.DataColumn("HayDiscrepancia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHayDiscrepancia)
            Me.columnValorDiscrepancia = New Global.System.Data.DataColumn("ValorDiscrepancia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorDiscrepancia)
            Me.columnEmpleadoCodigo = New Global.System.Data.DataColumn("EmpleadoCodigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoCodigo)
            Me.columnEmpleadoNombre = New Global.System.Data.DataColumn("EmpleadoNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleadoNombre)
            Me.columnEsCorrecion = New Global.System.Data.DataColumn("EsCorrecion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsCorrecion)
            Me.columnTotalReal = New Global.System.Data.DataColumn("TotalReal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalReal)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnEsBulk = New Global.System.Data.DataColumn("EsBulk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsBulk)
            Me.columnFinalizada = New Global.System.Data.DataColumn("Finalizada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalizada)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnFecha, Me.columnTurno, Me.columnLinea}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnTurno.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewTablaTransaccionesRow() As TablaTransaccionesRow
            Return CType(Me.NewRow,TablaTransaccionesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TablaTransaccionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TablaTransaccionesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TablaTransaccionesRowChanged(Me, New TablaTransaccionesRowChangeEvent(CType(e.Row,TablaTransaccionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TablaTransaccionesRowChanging(Me, New TablaTransaccionesRowChangeEvent(CType(e.Row,TablaTransaccionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TablaTransaccionesRowDeleted(Me, New TablaTransaccionesRowChangeEvent(CType(e.Row,TablaTransaccionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TablaTransaccionesRowDeleting(Me, New TablaTransaccionesRowChangeEvent(CType(e.Row,TablaTransaccionesRow), e.Action))
        End Sub

        Public Sub RemoveTablaTransaccionesRow(ByVal row As TablaTransaccionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TablaTransaccionesRow
        Inherits Global.System.Data.DataRow

        Private tableTablaTransacciones As TablaTransaccionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTablaTransacciones = CType(Me.Table,TablaTransaccionesDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.FechaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.TurnoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.LineaColumn) = value
            End Set
        End Property

        Public Property IdTransaccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.IdTransaccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdTransaccion' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.IdTransaccionColumn) = value
            End Set
        End Property

        Public Property IdTipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.IdTipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdTipo' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.IdTipoColumn) = value
            End Set
        End Property

        Public Property DocumentoTipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.DocumentoTipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentoTipo' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.DocumentoTipoColumn) = value
            End Set
        End Property

        Public Property DocumentoNumero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.DocumentoNumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentoNumero' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.DocumentoNumeroColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.DescripcionColumn) = value
            End Set
        End Property

        Public Property ImporteEfectivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.ImporteEfectivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteEfectivo' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.ImporteEfectivoColumn) = value
            End Set
        End Property

        Public Property HayDiscrepancia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.HayDiscrepanciaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HayDiscrepancia' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.HayDiscrepanciaColumn) = value
            End Set
        End Property

        Public Property ValorDiscrepancia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.ValorDiscrepanciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValorDiscrepancia' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.ValorDiscrepanciaColumn) = value
            End Set
        End Property

        Public Property EmpleadoCodigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.EmpleadoCodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpleadoCodigo' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.EmpleadoCodigoColumn) = value
            End Set
        End Property

        Public Property EmpleadoNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.EmpleadoNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpleadoNombre' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.EmpleadoNombreColumn) = value
            End Set
        End Property

        Public Property EsCorrecion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.EsCorrecionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EsCorrecion' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.EsCorrecionColumn) = value
            End Set
        End Property

        Public Property TotalReal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.TotalRealColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalReal' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.TotalRealColumn) = value
            End Set
        End Property

        Public Property Hora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.HoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.HoraColumn) = value
            End Set
        End Property

        Public Property EsBulk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.EsBulkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EsBulk' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.EsBulkColumn) = value
            End Set
        End Property

        Public Property Finalizada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTablaTransacciones.FinalizadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Finalizada' in table 'TablaTransacciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTablaTransacciones.FinalizadaColumn) = value
            End Set
        End Property

        Public Function IsIdTransaccionNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.IdTransaccionColumn)
        End Function

        Public Sub SetIdTransaccionNull()
            Me(Me.tableTablaTransacciones.IdTransaccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIdTipoNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.IdTipoColumn)
        End Function

        Public Sub SetIdTipoNull()
            Me(Me.tableTablaTransacciones.IdTipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDocumentoTipoNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.DocumentoTipoColumn)
        End Function

        Public Sub SetDocumentoTipoNull()
            Me(Me.tableTablaTransacciones.DocumentoTipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDocumentoNumeroNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.DocumentoNumeroColumn)
        End Function

        Public Sub SetDocumentoNumeroNull()
            Me(Me.tableTablaTransacciones.DocumentoNumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableTablaTransacciones.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteEfectivoNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.ImporteEfectivoColumn)
        End Function

        Public Sub SetImporteEfectivoNull()
            Me(Me.tableTablaTransacciones.ImporteEfectivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHayDiscrepanciaNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.HayDiscrepanciaColumn)
        End Function

        Public Sub SetHayDiscrepanciaNull()
            Me(Me.tableTablaTransacciones.HayDiscrepanciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsValorDiscrepanciaNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.ValorDiscrepanciaColumn)
        End Function

        Public Sub SetValorDiscrepanciaNull()
            Me(Me.tableTablaTransacciones.ValorDiscrepanciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpleadoCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.EmpleadoCodigoColumn)
        End Function

        Public Sub SetEmpleadoCodigoNull()
            Me(Me.tableTablaTransacciones.EmpleadoCodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpleadoNombreNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.EmpleadoNombreColumn)
        End Function

        Public Sub SetEmpleadoNombreNull()
            Me(Me.tableTablaTransacciones.EmpleadoNombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEsCorrecionNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.EsCorrecionColumn)
        End Function

        Public Sub SetEsCorrecionNull()
            Me(Me.tableTablaTransacciones.EsCorrecionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalRealNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.TotalRealColumn)
        End Function

        Public Sub SetTotalRealNull()
            Me(Me.tableTablaTransacciones.TotalRealColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHoraNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.HoraColumn)
        End Function

        Public Sub SetHoraNull()
            Me(Me.tableTablaTransacciones.HoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEsBulkNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.EsBulkColumn)
        End Function

        Public Sub SetEsBulkNull()
            Me(Me.tableTablaTransacciones.EsBulkColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFinalizadaNull() As Boolean
            Return Me.IsNull(Me.tableTablaTransacciones.FinalizadaColumn)
        End Function

        Public Sub SetFinalizadaNull()
            Me(Me.tableTablaTransacciones.FinalizadaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class TablaTransaccionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TablaTransaccionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TablaTransaccionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TablaTransaccionesRow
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

    Partial Public Class TablaDesgloseDataTable
        Inherits Global.System.Data.TypedTableBase(Of TablaDesgloseRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "TablaDesglose"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TablaDesgloseRow
            Get
                Return CType(Me.Rows(index),TablaDesgloseRow)
            End Get
        End Property

        Public Event TablaDesgloseRowChanging As TablaDesgloseRowChangeEventHandler

        Public Event TablaDesgloseRowChanged As TablaDesgloseRowChangeEventHandler

        Public Event TablaDesgloseRowDeleting As TablaDesgloseRowChangeEventHandler

        Public Event TablaDesgloseRowDeleted As TablaDesgloseRowChangeEventHandler

        Public Overloads Sub AddTablaDesgloseRow(ByVal row As TablaDesgloseRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTablaDesgloseRow() As TablaDesgloseRow
            Dim rowTablaDesgloseRow As TablaDesgloseRow = CType(Me.NewRow,TablaDesgloseRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowTablaDesgloseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTablaDesgloseRow)
            Return rowTablaDesgloseRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TablaDesgloseDataTable = CType(MyBase.Clone,TablaDesgloseDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TablaDesgloseDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewTablaDesgloseRow() As TablaDesgloseRow
            Return CType(Me.NewRow,TablaDesgloseRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TablaDesgloseRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TablaDesgloseRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TablaDesgloseRowChanged(Me, New TablaDesgloseRowChangeEvent(CType(e.Row,TablaDesgloseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TablaDesgloseRowChanging(Me, New TablaDesgloseRowChangeEvent(CType(e.Row,TablaDesgloseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TablaDesgloseRowDeleted(Me, New TablaDesgloseRowChangeEvent(CType(e.Row,TablaDesgloseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TablaDesgloseRowDeleting(Me, New TablaDesgloseRowChangeEvent(CType(e.Row,TablaDesgloseRow), e.Action))
        End Sub

        Public Sub RemoveTablaDesgloseRow(ByVal row As TablaDesgloseRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TablaDesgloseRow
        Inherits Global.System.Data.DataRow

        Private tableTablaDesglose As TablaDesgloseDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTablaDesglose = CType(Me.Table,TablaDesgloseDataTable)
        End Sub
    End Class

    Public Class TablaDesgloseRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TablaDesgloseRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TablaDesgloseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TablaDesgloseRow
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
