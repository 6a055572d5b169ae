Option Strict Off
Option Explicit On

' DsInformesPuente: a typed DataSet of the listings. Its tables and
' columns are the ones its callers fill and read, written in the designer's own shape.

Partial Public Class DsInformesPuente
    Inherits Global.System.Data.DataSet

    Private tableDtFPContabilidad As DtFPContabilidadDataTable

    Private tableDtPrecios As DtPreciosDataTable

    Private tableDtDocCabe As DtDocCabeDataTable

    Private tableDtFormasPagoNuevo As DtFormasPagoNuevoDataTable

    Private tableDtDocIvaFac As DtDocIvaFacDataTable

    Private tableDtDocCabe1 As DtDocCabe1DataTable

    Private tableDtDocIva As DtDocIvaDataTable

    Private tableDtDocCabe3 As DtDocCabe3DataTable

    Private tableDtDocCabe2 As DtDocCabe2DataTable

    Private tableDtValidacionesClientes As DtValidacionesClientesDataTable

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
    Public ReadOnly Property DtFPContabilidad() As DtFPContabilidadDataTable
        Get
            Return Me.tableDtFPContabilidad
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtPrecios() As DtPreciosDataTable
        Get
            Return Me.tableDtPrecios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocCabe() As DtDocCabeDataTable
        Get
            Return Me.tableDtDocCabe
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtFormasPagoNuevo() As DtFormasPagoNuevoDataTable
        Get
            Return Me.tableDtFormasPagoNuevo
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocIvaFac() As DtDocIvaFacDataTable
        Get
            Return Me.tableDtDocIvaFac
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocCabe1() As DtDocCabe1DataTable
        Get
            Return Me.tableDtDocCabe1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocIva() As DtDocIvaDataTable
        Get
            Return Me.tableDtDocIva
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocCabe3() As DtDocCabe3DataTable
        Get
            Return Me.tableDtDocCabe3
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocCabe2() As DtDocCabe2DataTable
        Get
            Return Me.tableDtDocCabe2
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtValidacionesClientes() As DtValidacionesClientesDataTable
        Get
            Return Me.tableDtValidacionesClientes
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
        Dim cln As DsInformesPuente = CType(MyBase.Clone,DsInformesPuente)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtFPContabilidad = CType(MyBase.Tables("DtFPContabilidad"),DtFPContabilidadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtFPContabilidad) Is Nothing) Then
                Me.tableDtFPContabilidad.InitVars
            End If
        End If
        Me.tableDtPrecios = CType(MyBase.Tables("DtPrecios"),DtPreciosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPrecios) Is Nothing) Then
                Me.tableDtPrecios.InitVars
            End If
        End If
        Me.tableDtDocCabe = CType(MyBase.Tables("DtDocCabe"),DtDocCabeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocCabe) Is Nothing) Then
                Me.tableDtDocCabe.InitVars
            End If
        End If
        Me.tableDtFormasPagoNuevo = CType(MyBase.Tables("DtFormasPagoNuevo"),DtFormasPagoNuevoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtFormasPagoNuevo) Is Nothing) Then
                Me.tableDtFormasPagoNuevo.InitVars
            End If
        End If
        Me.tableDtDocIvaFac = CType(MyBase.Tables("DtDocIvaFac"),DtDocIvaFacDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocIvaFac) Is Nothing) Then
                Me.tableDtDocIvaFac.InitVars
            End If
        End If
        Me.tableDtDocCabe1 = CType(MyBase.Tables("DtDocCabe1"),DtDocCabe1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocCabe1) Is Nothing) Then
                Me.tableDtDocCabe1.InitVars
            End If
        End If
        Me.tableDtDocIva = CType(MyBase.Tables("DtDocIva"),DtDocIvaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocIva) Is Nothing) Then
                Me.tableDtDocIva.InitVars
            End If
        End If
        Me.tableDtDocCabe3 = CType(MyBase.Tables("DtDocCabe3"),DtDocCabe3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocCabe3) Is Nothing) Then
                Me.tableDtDocCabe3.InitVars
            End If
        End If
        Me.tableDtDocCabe2 = CType(MyBase.Tables("DtDocCabe2"),DtDocCabe2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocCabe2) Is Nothing) Then
                Me.tableDtDocCabe2.InitVars
            End If
        End If
        Me.tableDtValidacionesClientes = CType(MyBase.Tables("DtValidacionesClientes"),DtValidacionesClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtValidacionesClientes) Is Nothing) Then
                Me.tableDtValidacionesClientes.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsInformesPuente"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsInformesPuente.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtFPContabilidad = New DtFPContabilidadDataTable()
        MyBase.Tables.Add(Me.tableDtFPContabilidad)
        Me.tableDtPrecios = New DtPreciosDataTable()
        MyBase.Tables.Add(Me.tableDtPrecios)
        Me.tableDtDocCabe = New DtDocCabeDataTable()
        MyBase.Tables.Add(Me.tableDtDocCabe)
        Me.tableDtFormasPagoNuevo = New DtFormasPagoNuevoDataTable()
        MyBase.Tables.Add(Me.tableDtFormasPagoNuevo)
        Me.tableDtDocIvaFac = New DtDocIvaFacDataTable()
        MyBase.Tables.Add(Me.tableDtDocIvaFac)
        Me.tableDtDocCabe1 = New DtDocCabe1DataTable()
        MyBase.Tables.Add(Me.tableDtDocCabe1)
        Me.tableDtDocIva = New DtDocIvaDataTable()
        MyBase.Tables.Add(Me.tableDtDocIva)
        Me.tableDtDocCabe3 = New DtDocCabe3DataTable()
        MyBase.Tables.Add(Me.tableDtDocCabe3)
        Me.tableDtDocCabe2 = New DtDocCabe2DataTable()
        MyBase.Tables.Add(Me.tableDtDocCabe2)
        Me.tableDtValidacionesClientes = New DtValidacionesClientesDataTable()
        MyBase.Tables.Add(Me.tableDtValidacionesClientes)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DtFPContabilidadRowChangeEventHandler(ByVal sender As Object, ByVal e As DtFPContabilidadRowChangeEvent)

    Public Delegate Sub DtPreciosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtPreciosRowChangeEvent)

    Public Delegate Sub DtDocCabeRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocCabeRowChangeEvent)

    Public Delegate Sub DtFormasPagoNuevoRowChangeEventHandler(ByVal sender As Object, ByVal e As DtFormasPagoNuevoRowChangeEvent)

    Public Delegate Sub DtDocIvaFacRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocIvaFacRowChangeEvent)

    Public Delegate Sub DtDocCabe1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocCabe1RowChangeEvent)

    Public Delegate Sub DtDocIvaRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocIvaRowChangeEvent)

    Public Delegate Sub DtDocCabe3RowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocCabe3RowChangeEvent)

    Public Delegate Sub DtDocCabe2RowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocCabe2RowChangeEvent)

    Public Delegate Sub DtValidacionesClientesRowChangeEventHandler(ByVal sender As Object, ByVal e As DtValidacionesClientesRowChangeEvent)

    Partial Public Class DtFPContabilidadDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtFPContabilidadRow)

        Private columnPago_Aplazado As Global.System.Data.DataColumn

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnImporte_Pago As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtFPContabilidad"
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

        Public ReadOnly Property Pago_AplazadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPago_Aplazado
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property Importe_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pago
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtFPContabilidadRow
            Get
                Return CType(Me.Rows(index),DtFPContabilidadRow)
            End Get
        End Property

        Public Event DtFPContabilidadRowChanging As DtFPContabilidadRowChangeEventHandler

        Public Event DtFPContabilidadRowChanged As DtFPContabilidadRowChangeEventHandler

        Public Event DtFPContabilidadRowDeleting As DtFPContabilidadRowChangeEventHandler

        Public Event DtFPContabilidadRowDeleted As DtFPContabilidadRowChangeEventHandler

        Public Overloads Sub AddDtFPContabilidadRow(ByVal row As DtFPContabilidadRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtFPContabilidadRow(ByVal Pago_Aplazado As Boolean, ByVal Forma_Pago As Decimal, ByVal Importe_Pago As Decimal, ByVal Serie As String, ByVal Fecha As Date, ByVal Numero As Decimal) As DtFPContabilidadRow
            Dim rowDtFPContabilidadRow As DtFPContabilidadRow = CType(Me.NewRow,DtFPContabilidadRow)
            Dim columnValuesArray() As Object = New Object() {Pago_Aplazado, Forma_Pago, Importe_Pago, Serie, Fecha, Numero}
            rowDtFPContabilidadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtFPContabilidadRow)
            Return rowDtFPContabilidadRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtFPContabilidadDataTable = CType(MyBase.Clone,DtFPContabilidadDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtFPContabilidadDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPago_Aplazado = MyBase.Columns("Pago_Aplazado")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnImporte_Pago = MyBase.Columns("Importe_Pago")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumero = MyBase.Columns("Numero")
        End Sub

        Private Sub InitClass()
            Me.columnPago_Aplazado = New Global.System.Data.DataColumn("Pago_Aplazado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPago_Aplazado)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnImporte_Pago = New Global.System.Data.DataColumn("Importe_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Pago)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
        End Sub

        Public Function NewDtFPContabilidadRow() As DtFPContabilidadRow
            Return CType(Me.NewRow,DtFPContabilidadRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtFPContabilidadRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtFPContabilidadRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtFPContabilidadRowChanged(Me, New DtFPContabilidadRowChangeEvent(CType(e.Row,DtFPContabilidadRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtFPContabilidadRowChanging(Me, New DtFPContabilidadRowChangeEvent(CType(e.Row,DtFPContabilidadRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtFPContabilidadRowDeleted(Me, New DtFPContabilidadRowChangeEvent(CType(e.Row,DtFPContabilidadRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtFPContabilidadRowDeleting(Me, New DtFPContabilidadRowChangeEvent(CType(e.Row,DtFPContabilidadRow), e.Action))
        End Sub

        Public Sub RemoveDtFPContabilidadRow(ByVal row As DtFPContabilidadRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtFPContabilidadRow
        Inherits Global.System.Data.DataRow

        Private tableDtFPContabilidad As DtFPContabilidadDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtFPContabilidad = CType(Me.Table,DtFPContabilidadDataTable)
        End Sub

        Public Property Pago_Aplazado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtFPContabilidad.Pago_AplazadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pago_Aplazado' in table 'DtFPContabilidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFPContabilidad.Pago_AplazadoColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFPContabilidad.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtFPContabilidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFPContabilidad.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Importe_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFPContabilidad.Importe_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Pago' in table 'DtFPContabilidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFPContabilidad.Importe_PagoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtFPContabilidad.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtFPContabilidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFPContabilidad.SerieColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtFPContabilidad.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtFPContabilidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFPContabilidad.FechaColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFPContabilidad.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtFPContabilidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFPContabilidad.NumeroColumn) = value
            End Set
        End Property

        Public Function IsPago_AplazadoNull() As Boolean
            Return Me.IsNull(Me.tableDtFPContabilidad.Pago_AplazadoColumn)
        End Function

        Public Sub SetPago_AplazadoNull()
            Me(Me.tableDtFPContabilidad.Pago_AplazadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtFPContabilidad.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtFPContabilidad.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtFPContabilidad.Importe_PagoColumn)
        End Function

        Public Sub SetImporte_PagoNull()
            Me(Me.tableDtFPContabilidad.Importe_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtFPContabilidad.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtFPContabilidad.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtFPContabilidad.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtFPContabilidad.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtFPContabilidad.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtFPContabilidad.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtFPContabilidadRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtFPContabilidadRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtFPContabilidadRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtFPContabilidadRow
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

    Partial Public Class DtPreciosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtPreciosRow)

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnNaturaleza As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtPrecios"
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

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property NaturalezaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaturaleza
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtPreciosRow
            Get
                Return CType(Me.Rows(index),DtPreciosRow)
            End Get
        End Property

        Public Event DtPreciosRowChanging As DtPreciosRowChangeEventHandler

        Public Event DtPreciosRowChanged As DtPreciosRowChangeEventHandler

        Public Event DtPreciosRowDeleting As DtPreciosRowChangeEventHandler

        Public Event DtPreciosRowDeleted As DtPreciosRowChangeEventHandler

        Public Overloads Sub AddDtPreciosRow(ByVal row As DtPreciosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtPreciosRow(ByVal Precio As Decimal, ByVal Naturaleza As Integer) As DtPreciosRow
            Dim rowDtPreciosRow As DtPreciosRow = CType(Me.NewRow,DtPreciosRow)
            Dim columnValuesArray() As Object = New Object() {Precio, Naturaleza}
            rowDtPreciosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtPreciosRow)
            Return rowDtPreciosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtPreciosDataTable = CType(MyBase.Clone,DtPreciosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtPreciosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnNaturaleza = MyBase.Columns("Naturaleza")
        End Sub

        Private Sub InitClass()
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnNaturaleza = New Global.System.Data.DataColumn("Naturaleza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaturaleza)
        End Sub

        Public Function NewDtPreciosRow() As DtPreciosRow
            Return CType(Me.NewRow,DtPreciosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtPreciosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtPreciosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtPreciosRowChanged(Me, New DtPreciosRowChangeEvent(CType(e.Row,DtPreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtPreciosRowChanging(Me, New DtPreciosRowChangeEvent(CType(e.Row,DtPreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtPreciosRowDeleted(Me, New DtPreciosRowChangeEvent(CType(e.Row,DtPreciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtPreciosRowDeleting(Me, New DtPreciosRowChangeEvent(CType(e.Row,DtPreciosRow), e.Action))
        End Sub

        Public Sub RemoveDtPreciosRow(ByVal row As DtPreciosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtPreciosRow
        Inherits Global.System.Data.DataRow

        Private tableDtPrecios As DtPreciosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPrecios = CType(Me.Table,DtPreciosDataTable)
        End Sub

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPrecios.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'DtPrecios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPrecios.PrecioColumn) = value
            End Set
        End Property

        Public Property Naturaleza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtPrecios.NaturalezaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naturaleza' in table 'DtPrecios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPrecios.NaturalezaColumn) = value
            End Set
        End Property

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableDtPrecios.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableDtPrecios.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNaturalezaNull() As Boolean
            Return Me.IsNull(Me.tableDtPrecios.NaturalezaColumn)
        End Function

        Public Sub SetNaturalezaNull()
            Me(Me.tableDtPrecios.NaturalezaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtPreciosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtPreciosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtPreciosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtPreciosRow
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

    Partial Public Class DtDocCabeDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocCabeRow)

        Private columnEmpleado_Cierre As Global.System.Data.DataColumn

        Private columnTotal_Con_Propina As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnHora_Cierre As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocCabe"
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

        Public ReadOnly Property Empleado_CierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Cierre
            End Get
        End Property

        Public ReadOnly Property Total_Con_PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Propina
            End Get
        End Property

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

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Hora_CierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Cierre
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocCabeRow
            Get
                Return CType(Me.Rows(index),DtDocCabeRow)
            End Get
        End Property

        Public Event DtDocCabeRowChanging As DtDocCabeRowChangeEventHandler

        Public Event DtDocCabeRowChanged As DtDocCabeRowChangeEventHandler

        Public Event DtDocCabeRowDeleting As DtDocCabeRowChangeEventHandler

        Public Event DtDocCabeRowDeleted As DtDocCabeRowChangeEventHandler

        Public Overloads Sub AddDtDocCabeRow(ByVal row As DtDocCabeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocCabeRow(ByVal Empleado_Cierre As Decimal, ByVal Total_Con_Propina As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Numero_Documento As String, ByVal Fecha As Date, ByVal Hora_Cierre As Date, ByVal Comensales As Decimal) As DtDocCabeRow
            Dim rowDtDocCabeRow As DtDocCabeRow = CType(Me.NewRow,DtDocCabeRow)
            Dim columnValuesArray() As Object = New Object() {Empleado_Cierre, Total_Con_Propina, Serie, Numero, Numero_Documento, Fecha, Hora_Cierre, Comensales}
            rowDtDocCabeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocCabeRow)
            Return rowDtDocCabeRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocCabeDataTable = CType(MyBase.Clone,DtDocCabeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocCabeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnEmpleado_Cierre = MyBase.Columns("Empleado_Cierre")
            Me.columnTotal_Con_Propina = MyBase.Columns("Total_Con_Propina")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnHora_Cierre = MyBase.Columns("Hora_Cierre")
            Me.columnComensales = MyBase.Columns("Comensales")
        End Sub

        Private Sub InitClass()
            Me.columnEmpleado_Cierre = New Global.System.Data.DataColumn("Empleado_Cierre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre)
            Me.columnTotal_Con_Propina = New Global.System.Data.DataColumn("Total_Con_Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Propina)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnHora_Cierre = New Global.System.Data.DataColumn("Hora_Cierre", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Cierre)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
        End Sub

        Public Function NewDtDocCabeRow() As DtDocCabeRow
            Return CType(Me.NewRow,DtDocCabeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocCabeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocCabeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocCabeRowChanged(Me, New DtDocCabeRowChangeEvent(CType(e.Row,DtDocCabeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocCabeRowChanging(Me, New DtDocCabeRowChangeEvent(CType(e.Row,DtDocCabeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocCabeRowDeleted(Me, New DtDocCabeRowChangeEvent(CType(e.Row,DtDocCabeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocCabeRowDeleting(Me, New DtDocCabeRowChangeEvent(CType(e.Row,DtDocCabeRow), e.Action))
        End Sub

        Public Sub RemoveDtDocCabeRow(ByVal row As DtDocCabeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocCabeRow
        Inherits Global.System.Data.DataRow

        Private tableDtDocCabe As DtDocCabeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocCabe = CType(Me.Table,DtDocCabeDataTable)
        End Sub

        Public Property Empleado_Cierre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe.Empleado_CierreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Cierre' in table 'DtDocCabe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe.Empleado_CierreColumn) = value
            End Set
        End Property

        Public Property Total_Con_Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe.Total_Con_PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Propina' in table 'DtDocCabe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe.Total_Con_PropinaColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtDocCabe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtDocCabe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe.NumeroColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtDocCabe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocCabe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe.FechaColumn) = value
            End Set
        End Property

        Public Property Hora_Cierre() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe.Hora_CierreColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Cierre' in table 'DtDocCabe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe.Hora_CierreColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtDocCabe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe.ComensalesColumn) = value
            End Set
        End Property

        Public Function IsEmpleado_CierreNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe.Empleado_CierreColumn)
        End Function

        Public Sub SetEmpleado_CierreNull()
            Me(Me.tableDtDocCabe.Empleado_CierreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_PropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe.Total_Con_PropinaColumn)
        End Function

        Public Sub SetTotal_Con_PropinaNull()
            Me(Me.tableDtDocCabe.Total_Con_PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtDocCabe.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtDocCabe.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtDocCabe.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocCabe.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHora_CierreNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe.Hora_CierreColumn)
        End Function

        Public Sub SetHora_CierreNull()
            Me(Me.tableDtDocCabe.Hora_CierreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtDocCabe.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocCabeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocCabeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocCabeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocCabeRow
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

    Partial Public Class DtFormasPagoNuevoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtFormasPagoNuevoRow)

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnImporte_Pago As Global.System.Data.DataColumn

        Private columnEmpleado_Cierre As Global.System.Data.DataColumn

        Private columnFecha_Pago As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtFormasPagoNuevo"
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

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property Importe_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pago
            End Get
        End Property

        Public ReadOnly Property Empleado_CierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Cierre
            End Get
        End Property

        Public ReadOnly Property Fecha_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Pago
            End Get
        End Property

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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtFormasPagoNuevoRow
            Get
                Return CType(Me.Rows(index),DtFormasPagoNuevoRow)
            End Get
        End Property

        Public Event DtFormasPagoNuevoRowChanging As DtFormasPagoNuevoRowChangeEventHandler

        Public Event DtFormasPagoNuevoRowChanged As DtFormasPagoNuevoRowChangeEventHandler

        Public Event DtFormasPagoNuevoRowDeleting As DtFormasPagoNuevoRowChangeEventHandler

        Public Event DtFormasPagoNuevoRowDeleted As DtFormasPagoNuevoRowChangeEventHandler

        Public Overloads Sub AddDtFormasPagoNuevoRow(ByVal row As DtFormasPagoNuevoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtFormasPagoNuevoRow(ByVal Forma_Pago As Decimal, ByVal Importe_Pago As Decimal, ByVal Empleado_Cierre As Decimal, ByVal Fecha_Pago As Date, ByVal Serie As String, ByVal Numero As Decimal, ByVal Tipo As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal) As DtFormasPagoNuevoRow
            Dim rowDtFormasPagoNuevoRow As DtFormasPagoNuevoRow = CType(Me.NewRow,DtFormasPagoNuevoRow)
            Dim columnValuesArray() As Object = New Object() {Forma_Pago, Importe_Pago, Empleado_Cierre, Fecha_Pago, Serie, Numero, Tipo, Terminal, Linea}
            rowDtFormasPagoNuevoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtFormasPagoNuevoRow)
            Return rowDtFormasPagoNuevoRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtFormasPagoNuevoDataTable = CType(MyBase.Clone,DtFormasPagoNuevoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtFormasPagoNuevoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnImporte_Pago = MyBase.Columns("Importe_Pago")
            Me.columnEmpleado_Cierre = MyBase.Columns("Empleado_Cierre")
            Me.columnFecha_Pago = MyBase.Columns("Fecha_Pago")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea = MyBase.Columns("Linea")
        End Sub

        Private Sub InitClass()
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnImporte_Pago = New Global.System.Data.DataColumn("Importe_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Pago)
            Me.columnEmpleado_Cierre = New Global.System.Data.DataColumn("Empleado_Cierre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre)
            Me.columnFecha_Pago = New Global.System.Data.DataColumn("Fecha_Pago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Pago)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
        End Sub

        Public Function NewDtFormasPagoNuevoRow() As DtFormasPagoNuevoRow
            Return CType(Me.NewRow,DtFormasPagoNuevoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtFormasPagoNuevoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtFormasPagoNuevoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtFormasPagoNuevoRowChanged(Me, New DtFormasPagoNuevoRowChangeEvent(CType(e.Row,DtFormasPagoNuevoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtFormasPagoNuevoRowChanging(Me, New DtFormasPagoNuevoRowChangeEvent(CType(e.Row,DtFormasPagoNuevoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtFormasPagoNuevoRowDeleted(Me, New DtFormasPagoNuevoRowChangeEvent(CType(e.Row,DtFormasPagoNuevoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtFormasPagoNuevoRowDeleting(Me, New DtFormasPagoNuevoRowChangeEvent(CType(e.Row,DtFormasPagoNuevoRow), e.Action))
        End Sub

        Public Sub RemoveDtFormasPagoNuevoRow(ByVal row As DtFormasPagoNuevoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtFormasPagoNuevoRow
        Inherits Global.System.Data.DataRow

        Private tableDtFormasPagoNuevo As DtFormasPagoNuevoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtFormasPagoNuevo = CType(Me.Table,DtFormasPagoNuevoDataTable)
        End Sub

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFormasPagoNuevo.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtFormasPagoNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFormasPagoNuevo.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Importe_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFormasPagoNuevo.Importe_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Pago' in table 'DtFormasPagoNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFormasPagoNuevo.Importe_PagoColumn) = value
            End Set
        End Property

        Public Property Empleado_Cierre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFormasPagoNuevo.Empleado_CierreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Cierre' in table 'DtFormasPagoNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFormasPagoNuevo.Empleado_CierreColumn) = value
            End Set
        End Property

        Public Property Fecha_Pago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtFormasPagoNuevo.Fecha_PagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Pago' in table 'DtFormasPagoNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFormasPagoNuevo.Fecha_PagoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtFormasPagoNuevo.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtFormasPagoNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFormasPagoNuevo.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFormasPagoNuevo.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtFormasPagoNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFormasPagoNuevo.NumeroColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFormasPagoNuevo.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DtFormasPagoNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFormasPagoNuevo.TipoColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFormasPagoNuevo.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtFormasPagoNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFormasPagoNuevo.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFormasPagoNuevo.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DtFormasPagoNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFormasPagoNuevo.LineaColumn) = value
            End Set
        End Property

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtFormasPagoNuevo.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtFormasPagoNuevo.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtFormasPagoNuevo.Importe_PagoColumn)
        End Function

        Public Sub SetImporte_PagoNull()
            Me(Me.tableDtFormasPagoNuevo.Importe_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpleado_CierreNull() As Boolean
            Return Me.IsNull(Me.tableDtFormasPagoNuevo.Empleado_CierreColumn)
        End Function

        Public Sub SetEmpleado_CierreNull()
            Me(Me.tableDtFormasPagoNuevo.Empleado_CierreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtFormasPagoNuevo.Fecha_PagoColumn)
        End Function

        Public Sub SetFecha_PagoNull()
            Me(Me.tableDtFormasPagoNuevo.Fecha_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtFormasPagoNuevo.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtFormasPagoNuevo.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtFormasPagoNuevo.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtFormasPagoNuevo.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDtFormasPagoNuevo.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableDtFormasPagoNuevo.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtFormasPagoNuevo.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtFormasPagoNuevo.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDtFormasPagoNuevo.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableDtFormasPagoNuevo.LineaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtFormasPagoNuevoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtFormasPagoNuevoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtFormasPagoNuevoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtFormasPagoNuevoRow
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

    Partial Public Class DtDocIvaFacDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocIvaFacRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnCIF_Cliente As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocIvaFac"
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

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA5
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property CIF_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIF_Cliente
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocIvaFacRow
            Get
                Return CType(Me.Rows(index),DtDocIvaFacRow)
            End Get
        End Property

        Public Event DtDocIvaFacRowChanging As DtDocIvaFacRowChangeEventHandler

        Public Event DtDocIvaFacRowChanged As DtDocIvaFacRowChangeEventHandler

        Public Event DtDocIvaFacRowDeleting As DtDocIvaFacRowChangeEventHandler

        Public Event DtDocIvaFacRowDeleted As DtDocIvaFacRowChangeEventHandler

        Public Overloads Sub AddDtDocIvaFacRow(ByVal row As DtDocIvaFacRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocIvaFacRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Base1 As Decimal, ByVal IVA1 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Base2 As Decimal, ByVal IVA2 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Base3 As Decimal, ByVal IVA3 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Base4 As Decimal, ByVal IVA4 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Base5 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Numero_Documento As String, ByVal Serie As String, ByVal Nombre_Cliente As String, ByVal CIF_Cliente As String) As DtDocIvaFacRow
            Dim rowDtDocIvaFacRow As DtDocIvaFacRow = CType(Me.NewRow,DtDocIvaFacRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Base1, IVA1, Importe_IVA1, Base2, IVA2, Importe_IVA2, Base3, IVA3, Importe_IVA3, Base4, IVA4, Importe_IVA4, Base5, IVA5, Importe_IVA5, Numero_Documento, Serie, Nombre_Cliente, CIF_Cliente}
            rowDtDocIvaFacRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocIvaFacRow)
            Return rowDtDocIvaFacRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocIvaFacDataTable = CType(MyBase.Clone,DtDocIvaFacDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocIvaFacDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnCIF_Cliente = MyBase.Columns("CIF_Cliente")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnImporte_IVA5 = New Global.System.Data.DataColumn("Importe_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA5)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnCIF_Cliente = New Global.System.Data.DataColumn("CIF_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF_Cliente)
        End Sub

        Public Function NewDtDocIvaFacRow() As DtDocIvaFacRow
            Return CType(Me.NewRow,DtDocIvaFacRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocIvaFacRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocIvaFacRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocIvaFacRowChanged(Me, New DtDocIvaFacRowChangeEvent(CType(e.Row,DtDocIvaFacRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocIvaFacRowChanging(Me, New DtDocIvaFacRowChangeEvent(CType(e.Row,DtDocIvaFacRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocIvaFacRowDeleted(Me, New DtDocIvaFacRowChangeEvent(CType(e.Row,DtDocIvaFacRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocIvaFacRowDeleting(Me, New DtDocIvaFacRowChangeEvent(CType(e.Row,DtDocIvaFacRow), e.Action))
        End Sub

        Public Sub RemoveDtDocIvaFacRow(ByVal row As DtDocIvaFacRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocIvaFacRow
        Inherits Global.System.Data.DataRow

        Private tableDtDocIvaFac As DtDocIvaFacDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocIvaFac = CType(Me.Table,DtDocIvaFacDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.FechaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Base1Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Base2Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Base3Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Base4Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Base5Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.SerieColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property CIF_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFac.CIF_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIF_Cliente' in table 'DtDocIvaFac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFac.CIF_ClienteColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocIvaFac.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocIvaFac.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtDocIvaFac.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtDocIvaFac.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtDocIvaFac.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtDocIvaFac.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtDocIvaFac.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtDocIvaFac.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtDocIvaFac.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtDocIvaFac.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtDocIvaFac.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtDocIvaFac.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtDocIvaFac.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtDocIvaFac.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtDocIvaFac.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtDocIvaFac.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtDocIvaFac.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtDocIvaFac.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtDocIvaFac.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableDtDocIvaFac.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCIF_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFac.CIF_ClienteColumn)
        End Function

        Public Sub SetCIF_ClienteNull()
            Me(Me.tableDtDocIvaFac.CIF_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocIvaFacRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocIvaFacRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocIvaFacRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocIvaFacRow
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

    Partial Public Class DtDocCabe1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocCabe1Row)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnNum_Impresiones As Global.System.Data.DataColumn

        Private columnPrimera_FormaPago As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnPropina As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnHora_Cierre As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocCabe1"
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

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        Public ReadOnly Property Importe_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA5
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property Num_ImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Impresiones
            End Get
        End Property

        Public ReadOnly Property Primera_FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimera_FormaPago
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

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

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropina
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property Hora_CierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Cierre
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocCabe1Row
            Get
                Return CType(Me.Rows(index),DtDocCabe1Row)
            End Get
        End Property

        Public Event DtDocCabe1RowChanging As DtDocCabe1RowChangeEventHandler

        Public Event DtDocCabe1RowChanged As DtDocCabe1RowChangeEventHandler

        Public Event DtDocCabe1RowDeleting As DtDocCabe1RowChangeEventHandler

        Public Event DtDocCabe1RowDeleted As DtDocCabe1RowChangeEventHandler

        Public Overloads Sub AddDtDocCabe1Row(ByVal row As DtDocCabe1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocCabe1Row(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Numero_Documento As String, ByVal Num_Impresiones As Decimal, ByVal Primera_FormaPago As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Total_Documento As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Mesa As Decimal, ByVal Propina As Decimal, ByVal Comensales As Decimal, ByVal Hora_Cierre As Date) As DtDocCabe1Row
            Dim rowDtDocCabe1Row As DtDocCabe1Row = CType(Me.NewRow,DtDocCabe1Row)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Base1, Base2, Base3, Base4, Base5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4, Importe_IVA5, Numero_Documento, Num_Impresiones, Primera_FormaPago, IVA1, IVA2, IVA3, IVA4, IVA5, Total_Documento, Serie, Numero, Mesa, Propina, Comensales, Hora_Cierre}
            rowDtDocCabe1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocCabe1Row)
            Return rowDtDocCabe1Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocCabe1DataTable = CType(MyBase.Clone,DtDocCabe1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocCabe1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnNum_Impresiones = MyBase.Columns("Num_Impresiones")
            Me.columnPrimera_FormaPago = MyBase.Columns("Primera_FormaPago")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnPropina = MyBase.Columns("Propina")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnHora_Cierre = MyBase.Columns("Hora_Cierre")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
            Me.columnImporte_IVA5 = New Global.System.Data.DataColumn("Importe_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA5)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnNum_Impresiones = New Global.System.Data.DataColumn("Num_Impresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones)
            Me.columnPrimera_FormaPago = New Global.System.Data.DataColumn("Primera_FormaPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimera_FormaPago)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnPropina = New Global.System.Data.DataColumn("Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropina)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnHora_Cierre = New Global.System.Data.DataColumn("Hora_Cierre", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Cierre)
        End Sub

        Public Function NewDtDocCabe1Row() As DtDocCabe1Row
            Return CType(Me.NewRow,DtDocCabe1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocCabe1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocCabe1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocCabe1RowChanged(Me, New DtDocCabe1RowChangeEvent(CType(e.Row,DtDocCabe1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocCabe1RowChanging(Me, New DtDocCabe1RowChangeEvent(CType(e.Row,DtDocCabe1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocCabe1RowDeleted(Me, New DtDocCabe1RowChangeEvent(CType(e.Row,DtDocCabe1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocCabe1RowDeleting(Me, New DtDocCabe1RowChangeEvent(CType(e.Row,DtDocCabe1Row), e.Action))
        End Sub

        Public Sub RemoveDtDocCabe1Row(ByVal row As DtDocCabe1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocCabe1Row
        Inherits Global.System.Data.DataRow

        Private tableDtDocCabe1 As DtDocCabe1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocCabe1 = CType(Me.Table,DtDocCabe1DataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.FechaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Base5Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Num_Impresiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Num_ImpresionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Impresiones' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Num_ImpresionesColumn) = value
            End Set
        End Property

        Public Property Primera_FormaPago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Primera_FormaPagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Primera_FormaPago' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Primera_FormaPagoColumn) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.IVA1Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.IVA2Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.IVA3Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.IVA4Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.IVA5Column) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.NumeroColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.MesaColumn) = value
            End Set
        End Property

        Public Property Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Propina' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.PropinaColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.ComensalesColumn) = value
            End Set
        End Property

        Public Property Hora_Cierre() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe1.Hora_CierreColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Cierre' in table 'DtDocCabe1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe1.Hora_CierreColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocCabe1.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocCabe1.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtDocCabe1.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtDocCabe1.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtDocCabe1.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtDocCabe1.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtDocCabe1.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtDocCabe1.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtDocCabe1.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtDocCabe1.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtDocCabe1.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtDocCabe1.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtDocCabe1.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ImpresionesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Num_ImpresionesColumn)
        End Function

        Public Sub SetNum_ImpresionesNull()
            Me(Me.tableDtDocCabe1.Num_ImpresionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrimera_FormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Primera_FormaPagoColumn)
        End Function

        Public Sub SetPrimera_FormaPagoNull()
            Me(Me.tableDtDocCabe1.Primera_FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtDocCabe1.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtDocCabe1.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtDocCabe1.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtDocCabe1.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtDocCabe1.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtDocCabe1.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtDocCabe1.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtDocCabe1.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableDtDocCabe1.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.PropinaColumn)
        End Function

        Public Sub SetPropinaNull()
            Me(Me.tableDtDocCabe1.PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtDocCabe1.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHora_CierreNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe1.Hora_CierreColumn)
        End Function

        Public Sub SetHora_CierreNull()
            Me(Me.tableDtDocCabe1.Hora_CierreColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocCabe1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocCabe1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocCabe1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocCabe1Row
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

    Partial Public Class DtDocIvaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocIvaRow)

        Private columnFecha As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocIva"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA5
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocIvaRow
            Get
                Return CType(Me.Rows(index),DtDocIvaRow)
            End Get
        End Property

        Public Event DtDocIvaRowChanging As DtDocIvaRowChangeEventHandler

        Public Event DtDocIvaRowChanged As DtDocIvaRowChangeEventHandler

        Public Event DtDocIvaRowDeleting As DtDocIvaRowChangeEventHandler

        Public Event DtDocIvaRowDeleted As DtDocIvaRowChangeEventHandler

        Public Overloads Sub AddDtDocIvaRow(ByVal row As DtDocIvaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocIvaRow(ByVal Fecha As Date, ByVal Base1 As Decimal, ByVal IVA1 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Base2 As Decimal, ByVal IVA2 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Base3 As Decimal, ByVal IVA3 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Base4 As Decimal, ByVal IVA4 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Base5 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Terminal As Decimal, ByVal Numero_Documento As String, ByVal Serie As String) As DtDocIvaRow
            Dim rowDtDocIvaRow As DtDocIvaRow = CType(Me.NewRow,DtDocIvaRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Base1, IVA1, Importe_IVA1, Base2, IVA2, Importe_IVA2, Base3, IVA3, Importe_IVA3, Base4, IVA4, Importe_IVA4, Base5, IVA5, Importe_IVA5, Terminal, Numero_Documento, Serie}
            rowDtDocIvaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocIvaRow)
            Return rowDtDocIvaRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocIvaDataTable = CType(MyBase.Clone,DtDocIvaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocIvaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnSerie = MyBase.Columns("Serie")
        End Sub

        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnImporte_IVA5 = New Global.System.Data.DataColumn("Importe_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA5)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
        End Sub

        Public Function NewDtDocIvaRow() As DtDocIvaRow
            Return CType(Me.NewRow,DtDocIvaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocIvaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocIvaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocIvaRowChanged(Me, New DtDocIvaRowChangeEvent(CType(e.Row,DtDocIvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocIvaRowChanging(Me, New DtDocIvaRowChangeEvent(CType(e.Row,DtDocIvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocIvaRowDeleted(Me, New DtDocIvaRowChangeEvent(CType(e.Row,DtDocIvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocIvaRowDeleting(Me, New DtDocIvaRowChangeEvent(CType(e.Row,DtDocIvaRow), e.Action))
        End Sub

        Public Sub RemoveDtDocIvaRow(ByVal row As DtDocIvaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocIvaRow
        Inherits Global.System.Data.DataRow

        Private tableDtDocIva As DtDocIvaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocIva = CType(Me.Table,DtDocIvaDataTable)
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.FechaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.Base1Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.Base2Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.Base3Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.Base4Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.Base5Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.TerminalColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIva.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtDocIva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIva.SerieColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocIva.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtDocIva.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtDocIva.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtDocIva.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtDocIva.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtDocIva.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtDocIva.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtDocIva.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtDocIva.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtDocIva.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtDocIva.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtDocIva.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtDocIva.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtDocIva.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtDocIva.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtDocIva.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocIva.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtDocIva.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIva.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtDocIva.SerieColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocIvaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocIvaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocIvaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocIvaRow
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

    Partial Public Class DtDocCabe3DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocCabe3Row)

        Private columnSalon As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnTotal_Con_Propina As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocCabe3"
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

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property Total_Con_PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Propina
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocCabe3Row
            Get
                Return CType(Me.Rows(index),DtDocCabe3Row)
            End Get
        End Property

        Public Event DtDocCabe3RowChanging As DtDocCabe3RowChangeEventHandler

        Public Event DtDocCabe3RowChanged As DtDocCabe3RowChangeEventHandler

        Public Event DtDocCabe3RowDeleting As DtDocCabe3RowChangeEventHandler

        Public Event DtDocCabe3RowDeleted As DtDocCabe3RowChangeEventHandler

        Public Overloads Sub AddDtDocCabe3Row(ByVal row As DtDocCabe3Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocCabe3Row(ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal Total_Con_Propina As Decimal, ByVal Comensales As Decimal) As DtDocCabe3Row
            Dim rowDtDocCabe3Row As DtDocCabe3Row = CType(Me.NewRow,DtDocCabe3Row)
            Dim columnValuesArray() As Object = New Object() {Salon, Mesa, Total_Con_Propina, Comensales}
            rowDtDocCabe3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocCabe3Row)
            Return rowDtDocCabe3Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocCabe3DataTable = CType(MyBase.Clone,DtDocCabe3DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocCabe3DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnTotal_Con_Propina = MyBase.Columns("Total_Con_Propina")
            Me.columnComensales = MyBase.Columns("Comensales")
        End Sub

        Private Sub InitClass()
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnTotal_Con_Propina = New Global.System.Data.DataColumn("Total_Con_Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Propina)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
        End Sub

        Public Function NewDtDocCabe3Row() As DtDocCabe3Row
            Return CType(Me.NewRow,DtDocCabe3Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocCabe3Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocCabe3Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocCabe3RowChanged(Me, New DtDocCabe3RowChangeEvent(CType(e.Row,DtDocCabe3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocCabe3RowChanging(Me, New DtDocCabe3RowChangeEvent(CType(e.Row,DtDocCabe3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocCabe3RowDeleted(Me, New DtDocCabe3RowChangeEvent(CType(e.Row,DtDocCabe3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocCabe3RowDeleting(Me, New DtDocCabe3RowChangeEvent(CType(e.Row,DtDocCabe3Row), e.Action))
        End Sub

        Public Sub RemoveDtDocCabe3Row(ByVal row As DtDocCabe3Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocCabe3Row
        Inherits Global.System.Data.DataRow

        Private tableDtDocCabe3 As DtDocCabe3DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocCabe3 = CType(Me.Table,DtDocCabe3DataTable)
        End Sub

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe3.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'DtDocCabe3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe3.SalonColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe3.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'DtDocCabe3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe3.MesaColumn) = value
            End Set
        End Property

        Public Property Total_Con_Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe3.Total_Con_PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Propina' in table 'DtDocCabe3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe3.Total_Con_PropinaColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe3.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtDocCabe3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe3.ComensalesColumn) = value
            End Set
        End Property

        Public Function IsSalonNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe3.SalonColumn)
        End Function

        Public Sub SetSalonNull()
            Me(Me.tableDtDocCabe3.SalonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe3.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableDtDocCabe3.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_PropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe3.Total_Con_PropinaColumn)
        End Function

        Public Sub SetTotal_Con_PropinaNull()
            Me(Me.tableDtDocCabe3.Total_Con_PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe3.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtDocCabe3.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocCabe3RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocCabe3Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocCabe3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocCabe3Row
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

    Partial Public Class DtDocCabe2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocCabe2Row)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnPropina As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnTotal_Con_Propina As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocCabe2"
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

        Public ReadOnly Property PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropina
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        Public ReadOnly Property Total_Con_PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Propina
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocCabe2Row
            Get
                Return CType(Me.Rows(index),DtDocCabe2Row)
            End Get
        End Property

        Public Event DtDocCabe2RowChanging As DtDocCabe2RowChangeEventHandler

        Public Event DtDocCabe2RowChanged As DtDocCabe2RowChangeEventHandler

        Public Event DtDocCabe2RowDeleting As DtDocCabe2RowChangeEventHandler

        Public Event DtDocCabe2RowDeleted As DtDocCabe2RowChangeEventHandler

        Public Overloads Sub AddDtDocCabe2Row(ByVal row As DtDocCabe2Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocCabe2Row(ByVal Terminal As Decimal, ByVal Propina As Decimal, ByVal Total_Documento As Decimal, ByVal Total_Con_Propina As Decimal, ByVal Numero_Documento As String) As DtDocCabe2Row
            Dim rowDtDocCabe2Row As DtDocCabe2Row = CType(Me.NewRow,DtDocCabe2Row)
            Dim columnValuesArray() As Object = New Object() {Terminal, Propina, Total_Documento, Total_Con_Propina, Numero_Documento}
            rowDtDocCabe2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocCabe2Row)
            Return rowDtDocCabe2Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocCabe2DataTable = CType(MyBase.Clone,DtDocCabe2DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocCabe2DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnPropina = MyBase.Columns("Propina")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnTotal_Con_Propina = MyBase.Columns("Total_Con_Propina")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnPropina = New Global.System.Data.DataColumn("Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropina)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnTotal_Con_Propina = New Global.System.Data.DataColumn("Total_Con_Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Propina)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
        End Sub

        Public Function NewDtDocCabe2Row() As DtDocCabe2Row
            Return CType(Me.NewRow,DtDocCabe2Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocCabe2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocCabe2Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocCabe2RowChanged(Me, New DtDocCabe2RowChangeEvent(CType(e.Row,DtDocCabe2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocCabe2RowChanging(Me, New DtDocCabe2RowChangeEvent(CType(e.Row,DtDocCabe2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocCabe2RowDeleted(Me, New DtDocCabe2RowChangeEvent(CType(e.Row,DtDocCabe2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocCabe2RowDeleting(Me, New DtDocCabe2RowChangeEvent(CType(e.Row,DtDocCabe2Row), e.Action))
        End Sub

        Public Sub RemoveDtDocCabe2Row(ByVal row As DtDocCabe2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocCabe2Row
        Inherits Global.System.Data.DataRow

        Private tableDtDocCabe2 As DtDocCabe2DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocCabe2 = CType(Me.Table,DtDocCabe2DataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe2.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocCabe2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe2.TerminalColumn) = value
            End Set
        End Property

        Public Property Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe2.PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Propina' in table 'DtDocCabe2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe2.PropinaColumn) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe2.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtDocCabe2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe2.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Total_Con_Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe2.Total_Con_PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Propina' in table 'DtDocCabe2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe2.Total_Con_PropinaColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe2.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtDocCabe2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe2.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe2.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocCabe2.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe2.PropinaColumn)
        End Function

        Public Sub SetPropinaNull()
            Me(Me.tableDtDocCabe2.PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe2.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtDocCabe2.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_PropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe2.Total_Con_PropinaColumn)
        End Function

        Public Sub SetTotal_Con_PropinaNull()
            Me(Me.tableDtDocCabe2.Total_Con_PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe2.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtDocCabe2.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocCabe2RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocCabe2Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocCabe2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocCabe2Row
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

    Partial Public Class DtValidacionesClientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtValidacionesClientesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DtValidacionesClientes"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtValidacionesClientesRow
            Get
                Return CType(Me.Rows(index),DtValidacionesClientesRow)
            End Get
        End Property

        Public Event DtValidacionesClientesRowChanging As DtValidacionesClientesRowChangeEventHandler

        Public Event DtValidacionesClientesRowChanged As DtValidacionesClientesRowChangeEventHandler

        Public Event DtValidacionesClientesRowDeleting As DtValidacionesClientesRowChangeEventHandler

        Public Event DtValidacionesClientesRowDeleted As DtValidacionesClientesRowChangeEventHandler

        Public Overloads Sub AddDtValidacionesClientesRow(ByVal row As DtValidacionesClientesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtValidacionesClientesRow() As DtValidacionesClientesRow
            Dim rowDtValidacionesClientesRow As DtValidacionesClientesRow = CType(Me.NewRow,DtValidacionesClientesRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowDtValidacionesClientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtValidacionesClientesRow)
            Return rowDtValidacionesClientesRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtValidacionesClientesDataTable = CType(MyBase.Clone,DtValidacionesClientesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtValidacionesClientesDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtValidacionesClientesRow() As DtValidacionesClientesRow
            Return CType(Me.NewRow,DtValidacionesClientesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtValidacionesClientesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtValidacionesClientesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtValidacionesClientesRowChanged(Me, New DtValidacionesClientesRowChangeEvent(CType(e.Row,DtValidacionesClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtValidacionesClientesRowChanging(Me, New DtValidacionesClientesRowChangeEvent(CType(e.Row,DtValidacionesClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtValidacionesClientesRowDeleted(Me, New DtValidacionesClientesRowChangeEvent(CType(e.Row,DtValidacionesClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtValidacionesClientesRowDeleting(Me, New DtValidacionesClientesRowChangeEvent(CType(e.Row,DtValidacionesClientesRow), e.Action))
        End Sub

        Public Sub RemoveDtValidacionesClientesRow(ByVal row As DtValidacionesClientesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtValidacionesClientesRow
        Inherits Global.System.Data.DataRow

        Private tableDtValidacionesClientes As DtValidacionesClientesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtValidacionesClientes = CType(Me.Table,DtValidacionesClientesDataTable)
        End Sub

    End Class

    Public Class DtValidacionesClientesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtValidacionesClientesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtValidacionesClientesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtValidacionesClientesRow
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
