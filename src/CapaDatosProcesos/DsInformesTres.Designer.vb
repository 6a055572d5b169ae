Option Strict Off
Option Explicit On

' DsInformesTres: a typed DataSet of the listings. Its tables and
' columns are the ones its callers fill and read, written in the designer's own shape.

Partial Public Class DsInformesTres
    Inherits Global.System.Data.DataSet

    Private tableDtCajaSubFP As DtCajaSubFPDataTable

    Private tableDtCobrosEfectivo As DtCobrosEfectivoDataTable

    Private tableDtAlbaLotes As DtAlbaLotesDataTable

    Private tableDtTpvLotes As DtTpvLotesDataTable

    Private tableDtSeguimiento As DtSeguimientoDataTable

    Private tableDtCajaLin As DtCajaLinDataTable

    Private tableFpCaja As FpCajaDataTable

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
    Public ReadOnly Property DtCajaSubFP() As DtCajaSubFPDataTable
        Get
            Return Me.tableDtCajaSubFP
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtCobrosEfectivo() As DtCobrosEfectivoDataTable
        Get
            Return Me.tableDtCobrosEfectivo
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtAlbaLotes() As DtAlbaLotesDataTable
        Get
            Return Me.tableDtAlbaLotes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtTpvLotes() As DtTpvLotesDataTable
        Get
            Return Me.tableDtTpvLotes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSeguimiento() As DtSeguimientoDataTable
        Get
            Return Me.tableDtSeguimiento
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtCajaLin() As DtCajaLinDataTable
        Get
            Return Me.tableDtCajaLin
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FpCaja() As FpCajaDataTable
        Get
            Return Me.tableFpCaja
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
        Dim cln As DsInformesTres = CType(MyBase.Clone,DsInformesTres)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtCajaSubFP = CType(MyBase.Tables("DtCajaSubFP"),DtCajaSubFPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtCajaSubFP) Is Nothing) Then
                Me.tableDtCajaSubFP.InitVars
            End If
        End If
        Me.tableDtCobrosEfectivo = CType(MyBase.Tables("DtCobrosEfectivo"),DtCobrosEfectivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtCobrosEfectivo) Is Nothing) Then
                Me.tableDtCobrosEfectivo.InitVars
            End If
        End If
        Me.tableDtAlbaLotes = CType(MyBase.Tables("DtAlbaLotes"),DtAlbaLotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtAlbaLotes) Is Nothing) Then
                Me.tableDtAlbaLotes.InitVars
            End If
        End If
        Me.tableDtTpvLotes = CType(MyBase.Tables("DtTpvLotes"),DtTpvLotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtTpvLotes) Is Nothing) Then
                Me.tableDtTpvLotes.InitVars
            End If
        End If
        Me.tableDtSeguimiento = CType(MyBase.Tables("DtSeguimiento"),DtSeguimientoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSeguimiento) Is Nothing) Then
                Me.tableDtSeguimiento.InitVars
            End If
        End If
        Me.tableDtCajaLin = CType(MyBase.Tables("DtCajaLin"),DtCajaLinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtCajaLin) Is Nothing) Then
                Me.tableDtCajaLin.InitVars
            End If
        End If
        Me.tableFpCaja = CType(MyBase.Tables("FpCaja"),FpCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFpCaja) Is Nothing) Then
                Me.tableFpCaja.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsInformesTres"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsInformesTres.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtCajaSubFP = New DtCajaSubFPDataTable()
        MyBase.Tables.Add(Me.tableDtCajaSubFP)
        Me.tableDtCobrosEfectivo = New DtCobrosEfectivoDataTable()
        MyBase.Tables.Add(Me.tableDtCobrosEfectivo)
        Me.tableDtAlbaLotes = New DtAlbaLotesDataTable()
        MyBase.Tables.Add(Me.tableDtAlbaLotes)
        Me.tableDtTpvLotes = New DtTpvLotesDataTable()
        MyBase.Tables.Add(Me.tableDtTpvLotes)
        Me.tableDtSeguimiento = New DtSeguimientoDataTable()
        MyBase.Tables.Add(Me.tableDtSeguimiento)
        Me.tableDtCajaLin = New DtCajaLinDataTable()
        MyBase.Tables.Add(Me.tableDtCajaLin)
        Me.tableFpCaja = New FpCajaDataTable()
        MyBase.Tables.Add(Me.tableFpCaja)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DtCajaSubFPRowChangeEventHandler(ByVal sender As Object, ByVal e As DtCajaSubFPRowChangeEvent)

    Public Delegate Sub DtCobrosEfectivoRowChangeEventHandler(ByVal sender As Object, ByVal e As DtCobrosEfectivoRowChangeEvent)

    Public Delegate Sub DtAlbaLotesRowChangeEventHandler(ByVal sender As Object, ByVal e As DtAlbaLotesRowChangeEvent)

    Public Delegate Sub DtTpvLotesRowChangeEventHandler(ByVal sender As Object, ByVal e As DtTpvLotesRowChangeEvent)

    Public Delegate Sub DtSeguimientoRowChangeEventHandler(ByVal sender As Object, ByVal e As DtSeguimientoRowChangeEvent)

    Public Delegate Sub DtCajaLinRowChangeEventHandler(ByVal sender As Object, ByVal e As DtCajaLinRowChangeEvent)

    Public Delegate Sub FpCajaRowChangeEventHandler(ByVal sender As Object, ByVal e As FpCajaRowChangeEvent)

    Partial Public Class DtCajaSubFPDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCajaSubFPRow)

        Private columnFormaPago As Global.System.Data.DataColumn

        Private columnDescripcionFP As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnNumInicial As Global.System.Data.DataColumn

        Private columnDesc_FormaPago As Global.System.Data.DataColumn

        Private columnNum_Concepto As Global.System.Data.DataColumn

        Private columnEntrada_Salida As Global.System.Data.DataColumn

        Private columnConcepto As Global.System.Data.DataColumn

        Private columnImporte_Entrada As Global.System.Data.DataColumn

        Private columnNumFinal As Global.System.Data.DataColumn

        Private columnNumTic As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtCajaSubFP"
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

        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property

        Public ReadOnly Property DescripcionFPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionFP
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property NumInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumInicial
            End Get
        End Property

        Public ReadOnly Property Desc_FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_FormaPago
            End Get
        End Property

        Public ReadOnly Property Num_ConceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Concepto
            End Get
        End Property

        Public ReadOnly Property Entrada_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada_Salida
            End Get
        End Property

        Public ReadOnly Property ConceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto
            End Get
        End Property

        Public ReadOnly Property Importe_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Entrada
            End Get
        End Property

        Public ReadOnly Property NumFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumFinal
            End Get
        End Property

        Public ReadOnly Property NumTicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTic
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtCajaSubFPRow
            Get
                Return CType(Me.Rows(index),DtCajaSubFPRow)
            End Get
        End Property

        Public Event DtCajaSubFPRowChanging As DtCajaSubFPRowChangeEventHandler

        Public Event DtCajaSubFPRowChanged As DtCajaSubFPRowChangeEventHandler

        Public Event DtCajaSubFPRowDeleting As DtCajaSubFPRowChangeEventHandler

        Public Event DtCajaSubFPRowDeleted As DtCajaSubFPRowChangeEventHandler

        Public Overloads Sub AddDtCajaSubFPRow(ByVal row As DtCajaSubFPRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtCajaSubFPRow(ByVal FormaPago As Decimal, ByVal DescripcionFP As String, ByVal Importe As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Tipo As Decimal, ByVal NumInicial As String, ByVal Desc_FormaPago As String, ByVal Num_Concepto As Decimal, ByVal Entrada_Salida As Decimal, ByVal Concepto As String, ByVal Importe_Entrada As Decimal, ByVal NumFinal As String, ByVal NumTic As Decimal, ByVal Total_Documento As Decimal, ByVal Descripcion As String, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal) As DtCajaSubFPRow
            Dim rowDtCajaSubFPRow As DtCajaSubFPRow = CType(Me.NewRow,DtCajaSubFPRow)
            Dim columnValuesArray() As Object = New Object() {FormaPago, DescripcionFP, Importe, Terminal, Fecha, Linea, Tipo, NumInicial, Desc_FormaPago, Num_Concepto, Entrada_Salida, Concepto, Importe_Entrada, NumFinal, NumTic, Total_Documento, Descripcion, IVA1, IVA2, IVA3, IVA4, IVA5, Base1, Base2, Base3, Base4, Base5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4}
            rowDtCajaSubFPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtCajaSubFPRow)
            Return rowDtCajaSubFPRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCajaSubFPDataTable = CType(MyBase.Clone,DtCajaSubFPDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCajaSubFPDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnDescripcionFP = MyBase.Columns("DescripcionFP")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnNumInicial = MyBase.Columns("NumInicial")
            Me.columnDesc_FormaPago = MyBase.Columns("Desc_FormaPago")
            Me.columnNum_Concepto = MyBase.Columns("Num_Concepto")
            Me.columnEntrada_Salida = MyBase.Columns("Entrada_Salida")
            Me.columnConcepto = MyBase.Columns("Concepto")
            Me.columnImporte_Entrada = MyBase.Columns("Importe_Entrada")
            Me.columnNumFinal = MyBase.Columns("NumFinal")
            Me.columnNumTic = MyBase.Columns("NumTic")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
        End Sub

        Private Sub InitClass()
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnDescripcionFP = New Global.System.Data.DataColumn("DescripcionFP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionFP)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnNumInicial = New Global.System.Data.DataColumn("NumInicial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumInicial)
            Me.columnDesc_FormaPago = New Global.System.Data.DataColumn("Desc_FormaPago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_FormaPago)
            Me.columnNum_Concepto = New Global.System.Data.DataColumn("Num_Concepto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Concepto)
            Me.columnEntrada_Salida = New Global.System.Data.DataColumn("Entrada_Salida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada_Salida)
            Me.columnConcepto = New Global.System.Data.DataColumn("Concepto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto)
            Me.columnImporte_Entrada = New Global.System.Data.DataColumn("Importe_Entrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Entrada)
            Me.columnNumFinal = New Global.System.Data.DataColumn("NumFinal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumFinal)
            Me.columnNumTic = New Global.System.Data.DataColumn("NumTic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTic)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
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
        End Sub

        Public Function NewDtCajaSubFPRow() As DtCajaSubFPRow
            Return CType(Me.NewRow,DtCajaSubFPRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCajaSubFPRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCajaSubFPRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtCajaSubFPRowChanged(Me, New DtCajaSubFPRowChangeEvent(CType(e.Row,DtCajaSubFPRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtCajaSubFPRowChanging(Me, New DtCajaSubFPRowChangeEvent(CType(e.Row,DtCajaSubFPRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtCajaSubFPRowDeleted(Me, New DtCajaSubFPRowChangeEvent(CType(e.Row,DtCajaSubFPRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtCajaSubFPRowDeleting(Me, New DtCajaSubFPRowChangeEvent(CType(e.Row,DtCajaSubFPRow), e.Action))
        End Sub

        Public Sub RemoveDtCajaSubFPRow(ByVal row As DtCajaSubFPRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtCajaSubFPRow
        Inherits Global.System.Data.DataRow

        Private tableDtCajaSubFP As DtCajaSubFPDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCajaSubFP = CType(Me.Table,DtCajaSubFPDataTable)
        End Sub

        Public Property FormaPago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.FormaPagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.FormaPagoColumn) = value
            End Set
        End Property

        Public Property DescripcionFP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.DescripcionFPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionFP' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.DescripcionFPColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.ImporteColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.FechaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.LineaColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.TipoColumn) = value
            End Set
        End Property

        Public Property NumInicial() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.NumInicialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumInicial' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.NumInicialColumn) = value
            End Set
        End Property

        Public Property Desc_FormaPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Desc_FormaPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_FormaPago' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Desc_FormaPagoColumn) = value
            End Set
        End Property

        Public Property Num_Concepto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Num_ConceptoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Concepto' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Num_ConceptoColumn) = value
            End Set
        End Property

        Public Property Entrada_Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Entrada_SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrada_Salida' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Entrada_SalidaColumn) = value
            End Set
        End Property

        Public Property Concepto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.ConceptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Concepto' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.ConceptoColumn) = value
            End Set
        End Property

        Public Property Importe_Entrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Importe_EntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Entrada' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Importe_EntradaColumn) = value
            End Set
        End Property

        Public Property NumFinal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.NumFinalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumFinal' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.NumFinalColumn) = value
            End Set
        End Property

        Public Property NumTic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.NumTicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTic' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.NumTicColumn) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.DescripcionColumn) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.IVA1Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.IVA2Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.IVA3Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.IVA4Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.IVA5Column) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Base5Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaSubFP.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtCajaSubFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaSubFP.Importe_IVA4Column) = value
            End Set
        End Property

        Public Function IsFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.FormaPagoColumn)
        End Function

        Public Sub SetFormaPagoNull()
            Me(Me.tableDtCajaSubFP.FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionFPNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.DescripcionFPColumn)
        End Function

        Public Sub SetDescripcionFPNull()
            Me(Me.tableDtCajaSubFP.DescripcionFPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.ImporteColumn)
        End Function

        Public Sub SetImporteNull()
            Me(Me.tableDtCajaSubFP.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtCajaSubFP.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtCajaSubFP.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableDtCajaSubFP.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableDtCajaSubFP.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumInicialNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.NumInicialColumn)
        End Function

        Public Sub SetNumInicialNull()
            Me(Me.tableDtCajaSubFP.NumInicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc_FormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Desc_FormaPagoColumn)
        End Function

        Public Sub SetDesc_FormaPagoNull()
            Me(Me.tableDtCajaSubFP.Desc_FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ConceptoNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Num_ConceptoColumn)
        End Function

        Public Sub SetNum_ConceptoNull()
            Me(Me.tableDtCajaSubFP.Num_ConceptoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEntrada_SalidaNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Entrada_SalidaColumn)
        End Function

        Public Sub SetEntrada_SalidaNull()
            Me(Me.tableDtCajaSubFP.Entrada_SalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConceptoNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.ConceptoColumn)
        End Function

        Public Sub SetConceptoNull()
            Me(Me.tableDtCajaSubFP.ConceptoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_EntradaNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Importe_EntradaColumn)
        End Function

        Public Sub SetImporte_EntradaNull()
            Me(Me.tableDtCajaSubFP.Importe_EntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumFinalNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.NumFinalColumn)
        End Function

        Public Sub SetNumFinalNull()
            Me(Me.tableDtCajaSubFP.NumFinalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumTicNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.NumTicColumn)
        End Function

        Public Sub SetNumTicNull()
            Me(Me.tableDtCajaSubFP.NumTicColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtCajaSubFP.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtCajaSubFP.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtCajaSubFP.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtCajaSubFP.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtCajaSubFP.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtCajaSubFP.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtCajaSubFP.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtCajaSubFP.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtCajaSubFP.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtCajaSubFP.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtCajaSubFP.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtCajaSubFP.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtCajaSubFP.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtCajaSubFP.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtCajaSubFP.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtCajaSubFP.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtCajaSubFP.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtCajaSubFPRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtCajaSubFPRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtCajaSubFPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtCajaSubFPRow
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

    Partial Public Class DtCobrosEfectivoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCobrosEfectivoRow)

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnCIF_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnImporte_Pago As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtCobrosEfectivo"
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

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property CIF_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIF_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtCobrosEfectivoRow
            Get
                Return CType(Me.Rows(index),DtCobrosEfectivoRow)
            End Get
        End Property

        Public Event DtCobrosEfectivoRowChanging As DtCobrosEfectivoRowChangeEventHandler

        Public Event DtCobrosEfectivoRowChanged As DtCobrosEfectivoRowChangeEventHandler

        Public Event DtCobrosEfectivoRowDeleting As DtCobrosEfectivoRowChangeEventHandler

        Public Event DtCobrosEfectivoRowDeleted As DtCobrosEfectivoRowChangeEventHandler

        Public Overloads Sub AddDtCobrosEfectivoRow(ByVal row As DtCobrosEfectivoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtCobrosEfectivoRow(ByVal Codigo_Cliente As Decimal, ByVal CIF_Cliente As String, ByVal Nombre_Cliente As String, ByVal Terminal As Decimal, ByVal Forma_Pago As Decimal, ByVal Importe_Pago As Decimal) As DtCobrosEfectivoRow
            Dim rowDtCobrosEfectivoRow As DtCobrosEfectivoRow = CType(Me.NewRow,DtCobrosEfectivoRow)
            Dim columnValuesArray() As Object = New Object() {Codigo_Cliente, CIF_Cliente, Nombre_Cliente, Terminal, Forma_Pago, Importe_Pago}
            rowDtCobrosEfectivoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtCobrosEfectivoRow)
            Return rowDtCobrosEfectivoRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCobrosEfectivoDataTable = CType(MyBase.Clone,DtCobrosEfectivoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCobrosEfectivoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnCIF_Cliente = MyBase.Columns("CIF_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnImporte_Pago = MyBase.Columns("Importe_Pago")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnCIF_Cliente = New Global.System.Data.DataColumn("CIF_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnImporte_Pago = New Global.System.Data.DataColumn("Importe_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Pago)
        End Sub

        Public Function NewDtCobrosEfectivoRow() As DtCobrosEfectivoRow
            Return CType(Me.NewRow,DtCobrosEfectivoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCobrosEfectivoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCobrosEfectivoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtCobrosEfectivoRowChanged(Me, New DtCobrosEfectivoRowChangeEvent(CType(e.Row,DtCobrosEfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtCobrosEfectivoRowChanging(Me, New DtCobrosEfectivoRowChangeEvent(CType(e.Row,DtCobrosEfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtCobrosEfectivoRowDeleted(Me, New DtCobrosEfectivoRowChangeEvent(CType(e.Row,DtCobrosEfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtCobrosEfectivoRowDeleting(Me, New DtCobrosEfectivoRowChangeEvent(CType(e.Row,DtCobrosEfectivoRow), e.Action))
        End Sub

        Public Sub RemoveDtCobrosEfectivoRow(ByVal row As DtCobrosEfectivoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtCobrosEfectivoRow
        Inherits Global.System.Data.DataRow

        Private tableDtCobrosEfectivo As DtCobrosEfectivoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCobrosEfectivo = CType(Me.Table,DtCobrosEfectivoDataTable)
        End Sub

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCobrosEfectivo.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtCobrosEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCobrosEfectivo.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property CIF_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCobrosEfectivo.CIF_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIF_Cliente' in table 'DtCobrosEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCobrosEfectivo.CIF_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCobrosEfectivo.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'DtCobrosEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCobrosEfectivo.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCobrosEfectivo.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtCobrosEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCobrosEfectivo.TerminalColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCobrosEfectivo.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtCobrosEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCobrosEfectivo.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Importe_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCobrosEfectivo.Importe_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Pago' in table 'DtCobrosEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCobrosEfectivo.Importe_PagoColumn) = value
            End Set
        End Property

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtCobrosEfectivo.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtCobrosEfectivo.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCIF_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtCobrosEfectivo.CIF_ClienteColumn)
        End Function

        Public Sub SetCIF_ClienteNull()
            Me(Me.tableDtCobrosEfectivo.CIF_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtCobrosEfectivo.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableDtCobrosEfectivo.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtCobrosEfectivo.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtCobrosEfectivo.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtCobrosEfectivo.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtCobrosEfectivo.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtCobrosEfectivo.Importe_PagoColumn)
        End Function

        Public Sub SetImporte_PagoNull()
            Me(Me.tableDtCobrosEfectivo.Importe_PagoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtCobrosEfectivoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtCobrosEfectivoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtCobrosEfectivoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtCobrosEfectivoRow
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

    Partial Public Class DtAlbaLotesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtAlbaLotesRow)

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnLote As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNum_Albaran As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnSerie_FacturaSustituida As Global.System.Data.DataColumn

        Private columnNumero_FacturaSustituida As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtAlbaLotes"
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

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property Serie_FacturaSustituidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_FacturaSustituida
            End Get
        End Property

        Public ReadOnly Property Numero_FacturaSustituidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_FacturaSustituida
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

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtAlbaLotesRow
            Get
                Return CType(Me.Rows(index),DtAlbaLotesRow)
            End Get
        End Property

        Public Event DtAlbaLotesRowChanging As DtAlbaLotesRowChangeEventHandler

        Public Event DtAlbaLotesRowChanged As DtAlbaLotesRowChangeEventHandler

        Public Event DtAlbaLotesRowDeleting As DtAlbaLotesRowChangeEventHandler

        Public Event DtAlbaLotesRowDeleted As DtAlbaLotesRowChangeEventHandler

        Public Overloads Sub AddDtAlbaLotesRow(ByVal row As DtAlbaLotesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtAlbaLotesRow(ByVal Codigo_Cliente As Decimal, ByVal Lote As String, ByVal Articulo As Decimal, ByVal Fecha As Date, ByVal Unidades As Decimal, ByVal Serie As String, ByVal Num_Albaran As Decimal, ByVal Numero As Decimal, ByVal Serie_FacturaSustituida As String, ByVal Numero_FacturaSustituida As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal PLU As Decimal) As DtAlbaLotesRow
            Dim rowDtAlbaLotesRow As DtAlbaLotesRow = CType(Me.NewRow,DtAlbaLotesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo_Cliente, Lote, Articulo, Fecha, Unidades, Serie, Num_Albaran, Numero, Serie_FacturaSustituida, Numero_FacturaSustituida, Base1, Base2, Base3, Base4, Base5, IVA1, IVA2, IVA3, IVA4, IVA5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4, Importe_IVA5, PLU}
            rowDtAlbaLotesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtAlbaLotesRow)
            Return rowDtAlbaLotesRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtAlbaLotesDataTable = CType(MyBase.Clone,DtAlbaLotesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtAlbaLotesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnSerie_FacturaSustituida = MyBase.Columns("Serie_FacturaSustituida")
            Me.columnNumero_FacturaSustituida = MyBase.Columns("Numero_FacturaSustituida")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnPLU = MyBase.Columns("PLU")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnSerie_FacturaSustituida = New Global.System.Data.DataColumn("Serie_FacturaSustituida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_FacturaSustituida)
            Me.columnNumero_FacturaSustituida = New Global.System.Data.DataColumn("Numero_FacturaSustituida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_FacturaSustituida)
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
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
        End Sub

        Public Function NewDtAlbaLotesRow() As DtAlbaLotesRow
            Return CType(Me.NewRow,DtAlbaLotesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtAlbaLotesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtAlbaLotesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtAlbaLotesRowChanged(Me, New DtAlbaLotesRowChangeEvent(CType(e.Row,DtAlbaLotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtAlbaLotesRowChanging(Me, New DtAlbaLotesRowChangeEvent(CType(e.Row,DtAlbaLotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtAlbaLotesRowDeleted(Me, New DtAlbaLotesRowChangeEvent(CType(e.Row,DtAlbaLotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtAlbaLotesRowDeleting(Me, New DtAlbaLotesRowChangeEvent(CType(e.Row,DtAlbaLotesRow), e.Action))
        End Sub

        Public Sub RemoveDtAlbaLotesRow(ByVal row As DtAlbaLotesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtAlbaLotesRow
        Inherits Global.System.Data.DataRow

        Private tableDtAlbaLotes As DtAlbaLotesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtAlbaLotes = CType(Me.Table,DtAlbaLotesDataTable)
        End Sub

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.LoteColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.ArticuloColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.FechaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.UnidadesColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Albaran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Num_AlbaranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Albaran' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.NumeroColumn) = value
            End Set
        End Property

        Public Property Serie_FacturaSustituida() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Serie_FacturaSustituidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_FacturaSustituida' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Serie_FacturaSustituidaColumn) = value
            End Set
        End Property

        Public Property Numero_FacturaSustituida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Numero_FacturaSustituidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_FacturaSustituida' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Numero_FacturaSustituidaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Base5Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.IVA1Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.IVA2Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.IVA3Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.IVA4Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaLotes.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtAlbaLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaLotes.PLUColumn) = value
            End Set
        End Property

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtAlbaLotes.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableDtAlbaLotes.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDtAlbaLotes.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtAlbaLotes.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtAlbaLotes.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtAlbaLotes.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Num_AlbaranColumn)
        End Function

        Public Sub SetNum_AlbaranNull()
            Me(Me.tableDtAlbaLotes.Num_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtAlbaLotes.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerie_FacturaSustituidaNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Serie_FacturaSustituidaColumn)
        End Function

        Public Sub SetSerie_FacturaSustituidaNull()
            Me(Me.tableDtAlbaLotes.Serie_FacturaSustituidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_FacturaSustituidaNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Numero_FacturaSustituidaColumn)
        End Function

        Public Sub SetNumero_FacturaSustituidaNull()
            Me(Me.tableDtAlbaLotes.Numero_FacturaSustituidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtAlbaLotes.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtAlbaLotes.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtAlbaLotes.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtAlbaLotes.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtAlbaLotes.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtAlbaLotes.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtAlbaLotes.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtAlbaLotes.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtAlbaLotes.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtAlbaLotes.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtAlbaLotes.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtAlbaLotes.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtAlbaLotes.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtAlbaLotes.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtAlbaLotes.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaLotes.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtAlbaLotes.PLUColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtAlbaLotesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtAlbaLotesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtAlbaLotesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtAlbaLotesRow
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

    Partial Public Class DtTpvLotesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtTpvLotesRow)

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnLote As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnSerie_FacturaSustituida As Global.System.Data.DataColumn

        Private columnNumero_FacturaSustituida As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnNum_Albaran As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtTpvLotes"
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

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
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

        Public ReadOnly Property Serie_FacturaSustituidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_FacturaSustituida
            End Get
        End Property

        Public ReadOnly Property Numero_FacturaSustituidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_FacturaSustituida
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

        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtTpvLotesRow
            Get
                Return CType(Me.Rows(index),DtTpvLotesRow)
            End Get
        End Property

        Public Event DtTpvLotesRowChanging As DtTpvLotesRowChangeEventHandler

        Public Event DtTpvLotesRowChanged As DtTpvLotesRowChangeEventHandler

        Public Event DtTpvLotesRowDeleting As DtTpvLotesRowChangeEventHandler

        Public Event DtTpvLotesRowDeleted As DtTpvLotesRowChangeEventHandler

        Public Overloads Sub AddDtTpvLotesRow(ByVal row As DtTpvLotesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtTpvLotesRow(ByVal Codigo_Cliente As Decimal, ByVal Lote As String, ByVal PLU As Decimal, ByVal Fecha As Date, ByVal Unidades As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Serie_FacturaSustituida As String, ByVal Numero_FacturaSustituida As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Num_Albaran As Decimal, ByVal Articulo As Decimal) As DtTpvLotesRow
            Dim rowDtTpvLotesRow As DtTpvLotesRow = CType(Me.NewRow,DtTpvLotesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo_Cliente, Lote, PLU, Fecha, Unidades, Serie, Numero, Serie_FacturaSustituida, Numero_FacturaSustituida, Base1, Base2, Base3, Base4, Base5, IVA1, IVA2, IVA3, IVA4, IVA5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4, Importe_IVA5, Num_Albaran, Articulo}
            rowDtTpvLotesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtTpvLotesRow)
            Return rowDtTpvLotesRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtTpvLotesDataTable = CType(MyBase.Clone,DtTpvLotesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtTpvLotesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnSerie_FacturaSustituida = MyBase.Columns("Serie_FacturaSustituida")
            Me.columnNumero_FacturaSustituida = MyBase.Columns("Numero_FacturaSustituida")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnArticulo = MyBase.Columns("Articulo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnSerie_FacturaSustituida = New Global.System.Data.DataColumn("Serie_FacturaSustituida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_FacturaSustituida)
            Me.columnNumero_FacturaSustituida = New Global.System.Data.DataColumn("Numero_FacturaSustituida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_FacturaSustituida)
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
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
        End Sub

        Public Function NewDtTpvLotesRow() As DtTpvLotesRow
            Return CType(Me.NewRow,DtTpvLotesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtTpvLotesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtTpvLotesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtTpvLotesRowChanged(Me, New DtTpvLotesRowChangeEvent(CType(e.Row,DtTpvLotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtTpvLotesRowChanging(Me, New DtTpvLotesRowChangeEvent(CType(e.Row,DtTpvLotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtTpvLotesRowDeleted(Me, New DtTpvLotesRowChangeEvent(CType(e.Row,DtTpvLotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtTpvLotesRowDeleting(Me, New DtTpvLotesRowChangeEvent(CType(e.Row,DtTpvLotesRow), e.Action))
        End Sub

        Public Sub RemoveDtTpvLotesRow(ByVal row As DtTpvLotesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtTpvLotesRow
        Inherits Global.System.Data.DataRow

        Private tableDtTpvLotes As DtTpvLotesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtTpvLotes = CType(Me.Table,DtTpvLotesDataTable)
        End Sub

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.LoteColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.PLUColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.FechaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.UnidadesColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.NumeroColumn) = value
            End Set
        End Property

        Public Property Serie_FacturaSustituida() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Serie_FacturaSustituidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_FacturaSustituida' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Serie_FacturaSustituidaColumn) = value
            End Set
        End Property

        Public Property Numero_FacturaSustituida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Numero_FacturaSustituidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_FacturaSustituida' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Numero_FacturaSustituidaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Base5Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.IVA1Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.IVA2Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.IVA3Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.IVA4Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property Num_Albaran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.Num_AlbaranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Albaran' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTpvLotes.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DtTpvLotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTpvLotes.ArticuloColumn) = value
            End Set
        End Property

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtTpvLotes.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableDtTpvLotes.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtTpvLotes.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtTpvLotes.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtTpvLotes.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtTpvLotes.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtTpvLotes.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerie_FacturaSustituidaNull() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Serie_FacturaSustituidaColumn)
        End Function

        Public Sub SetSerie_FacturaSustituidaNull()
            Me(Me.tableDtTpvLotes.Serie_FacturaSustituidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_FacturaSustituidaNull() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Numero_FacturaSustituidaColumn)
        End Function

        Public Sub SetNumero_FacturaSustituidaNull()
            Me(Me.tableDtTpvLotes.Numero_FacturaSustituidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtTpvLotes.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtTpvLotes.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtTpvLotes.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtTpvLotes.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtTpvLotes.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtTpvLotes.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtTpvLotes.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtTpvLotes.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtTpvLotes.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtTpvLotes.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtTpvLotes.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtTpvLotes.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtTpvLotes.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtTpvLotes.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtTpvLotes.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.Num_AlbaranColumn)
        End Function

        Public Sub SetNum_AlbaranNull()
            Me(Me.tableDtTpvLotes.Num_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtTpvLotes.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDtTpvLotes.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtTpvLotesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtTpvLotesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtTpvLotesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtTpvLotesRow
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

    Partial Public Class DtSeguimientoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSeguimientoRow)

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnLote As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnDocumento As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnRazon_Social As Global.System.Data.DataColumn

        Private columnDireccion As Global.System.Data.DataColumn

        Private columnCP As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnTelefono1 As Global.System.Data.DataColumn

        Private columnTelefono2 As Global.System.Data.DataColumn

        Private columnEmail As Global.System.Data.DataColumn

        Private columnResponsable As Global.System.Data.DataColumn

        Private columnDireccion_Traz As Global.System.Data.DataColumn

        Private columnCP_Traz As Global.System.Data.DataColumn

        Private columnPoblacion_Traz As Global.System.Data.DataColumn

        Private columnResponsable1_Traz As Global.System.Data.DataColumn

        Private columnResponsable2_Traz As Global.System.Data.DataColumn

        Private columnEmail_Traz As Global.System.Data.DataColumn

        Private columnFecha_Hasta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtSeguimiento"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumento
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Razon_SocialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRazon_Social
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        Public ReadOnly Property ResponsableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsable
            End Get
        End Property

        Public ReadOnly Property Direccion_TrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Traz
            End Get
        End Property

        Public ReadOnly Property CP_TrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Traz
            End Get
        End Property

        Public ReadOnly Property Poblacion_TrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Traz
            End Get
        End Property

        Public ReadOnly Property Responsable1_TrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsable1_Traz
            End Get
        End Property

        Public ReadOnly Property Responsable2_TrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsable2_Traz
            End Get
        End Property

        Public ReadOnly Property Email_TrazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Traz
            End Get
        End Property

        Public ReadOnly Property Fecha_HastaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Hasta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtSeguimientoRow
            Get
                Return CType(Me.Rows(index),DtSeguimientoRow)
            End Get
        End Property

        Public Event DtSeguimientoRowChanging As DtSeguimientoRowChangeEventHandler

        Public Event DtSeguimientoRowChanged As DtSeguimientoRowChangeEventHandler

        Public Event DtSeguimientoRowDeleting As DtSeguimientoRowChangeEventHandler

        Public Event DtSeguimientoRowDeleted As DtSeguimientoRowChangeEventHandler

        Public Overloads Sub AddDtSeguimientoRow(ByVal row As DtSeguimientoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtSeguimientoRow(ByVal Articulo As Decimal, ByVal Lote As String, ByVal Fecha As Date, ByVal Unidades As Decimal, ByVal Serie As String, ByVal Documento As String, ByVal Codigo_Cliente As Decimal, ByVal Razon_Social As String, ByVal Direccion As String, ByVal CP As String, ByVal Poblacion As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Email As String, ByVal Responsable As String, ByVal Direccion_Traz As String, ByVal CP_Traz As String, ByVal Poblacion_Traz As String, ByVal Responsable1_Traz As String, ByVal Responsable2_Traz As String, ByVal Email_Traz As String, ByVal Fecha_Hasta As Date) As DtSeguimientoRow
            Dim rowDtSeguimientoRow As DtSeguimientoRow = CType(Me.NewRow,DtSeguimientoRow)
            Dim columnValuesArray() As Object = New Object() {Articulo, Lote, Fecha, Unidades, Serie, Documento, Codigo_Cliente, Razon_Social, Direccion, CP, Poblacion, Telefono1, Telefono2, Email, Responsable, Direccion_Traz, CP_Traz, Poblacion_Traz, Responsable1_Traz, Responsable2_Traz, Email_Traz, Fecha_Hasta}
            rowDtSeguimientoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtSeguimientoRow)
            Return rowDtSeguimientoRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtSeguimientoDataTable = CType(MyBase.Clone,DtSeguimientoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtSeguimientoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnDocumento = MyBase.Columns("Documento")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnRazon_Social = MyBase.Columns("Razon_Social")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCP = MyBase.Columns("CP")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnResponsable = MyBase.Columns("Responsable")
            Me.columnDireccion_Traz = MyBase.Columns("Direccion_Traz")
            Me.columnCP_Traz = MyBase.Columns("CP_Traz")
            Me.columnPoblacion_Traz = MyBase.Columns("Poblacion_Traz")
            Me.columnResponsable1_Traz = MyBase.Columns("Responsable1_Traz")
            Me.columnResponsable2_Traz = MyBase.Columns("Responsable2_Traz")
            Me.columnEmail_Traz = MyBase.Columns("Email_Traz")
            Me.columnFecha_Hasta = MyBase.Columns("Fecha_Hasta")
        End Sub

        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnDocumento = New Global.System.Data.DataColumn("Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumento)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnRazon_Social = New Global.System.Data.DataColumn("Razon_Social", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazon_Social)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCP = New Global.System.Data.DataColumn("CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnResponsable = New Global.System.Data.DataColumn("Responsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable)
            Me.columnDireccion_Traz = New Global.System.Data.DataColumn("Direccion_Traz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Traz)
            Me.columnCP_Traz = New Global.System.Data.DataColumn("CP_Traz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Traz)
            Me.columnPoblacion_Traz = New Global.System.Data.DataColumn("Poblacion_Traz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Traz)
            Me.columnResponsable1_Traz = New Global.System.Data.DataColumn("Responsable1_Traz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable1_Traz)
            Me.columnResponsable2_Traz = New Global.System.Data.DataColumn("Responsable2_Traz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable2_Traz)
            Me.columnEmail_Traz = New Global.System.Data.DataColumn("Email_Traz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Traz)
            Me.columnFecha_Hasta = New Global.System.Data.DataColumn("Fecha_Hasta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Hasta)
        End Sub

        Public Function NewDtSeguimientoRow() As DtSeguimientoRow
            Return CType(Me.NewRow,DtSeguimientoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtSeguimientoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtSeguimientoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtSeguimientoRowChanged(Me, New DtSeguimientoRowChangeEvent(CType(e.Row,DtSeguimientoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtSeguimientoRowChanging(Me, New DtSeguimientoRowChangeEvent(CType(e.Row,DtSeguimientoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtSeguimientoRowDeleted(Me, New DtSeguimientoRowChangeEvent(CType(e.Row,DtSeguimientoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtSeguimientoRowDeleting(Me, New DtSeguimientoRowChangeEvent(CType(e.Row,DtSeguimientoRow), e.Action))
        End Sub

        Public Sub RemoveDtSeguimientoRow(ByVal row As DtSeguimientoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtSeguimientoRow
        Inherits Global.System.Data.DataRow

        Private tableDtSeguimiento As DtSeguimientoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSeguimiento = CType(Me.Table,DtSeguimientoDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.ArticuloColumn) = value
            End Set
        End Property

        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.LoteColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.FechaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.UnidadesColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.SerieColumn) = value
            End Set
        End Property

        Public Property Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Documento' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.DocumentoColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Razon_Social() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.Razon_SocialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Razon_Social' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.Razon_SocialColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.DireccionColumn) = value
            End Set
        End Property

        Public Property CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.CPColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.PoblacionColumn) = value
            End Set
        End Property

        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.Telefono2Column) = value
            End Set
        End Property

        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.EmailColumn) = value
            End Set
        End Property

        Public Property Responsable() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.ResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Responsable' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.ResponsableColumn) = value
            End Set
        End Property

        Public Property Direccion_Traz() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.Direccion_TrazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Traz' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.Direccion_TrazColumn) = value
            End Set
        End Property

        Public Property CP_Traz() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.CP_TrazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Traz' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.CP_TrazColumn) = value
            End Set
        End Property

        Public Property Poblacion_Traz() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.Poblacion_TrazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Traz' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.Poblacion_TrazColumn) = value
            End Set
        End Property

        Public Property Responsable1_Traz() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.Responsable1_TrazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Responsable1_Traz' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.Responsable1_TrazColumn) = value
            End Set
        End Property

        Public Property Responsable2_Traz() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.Responsable2_TrazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Responsable2_Traz' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.Responsable2_TrazColumn) = value
            End Set
        End Property

        Public Property Email_Traz() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.Email_TrazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_Traz' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.Email_TrazColumn) = value
            End Set
        End Property

        Public Property Fecha_Hasta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento.Fecha_HastaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Hasta' in table 'DtSeguimiento' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento.Fecha_HastaColumn) = value
            End Set
        End Property

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDtSeguimiento.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableDtSeguimiento.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtSeguimiento.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtSeguimiento.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtSeguimiento.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.DocumentoColumn)
        End Function

        Public Sub SetDocumentoNull()
            Me(Me.tableDtSeguimiento.DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtSeguimiento.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRazon_SocialNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.Razon_SocialColumn)
        End Function

        Public Sub SetRazon_SocialNull()
            Me(Me.tableDtSeguimiento.Razon_SocialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.DireccionColumn)
        End Function

        Public Sub SetDireccionNull()
            Me(Me.tableDtSeguimiento.DireccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCPNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.CPColumn)
        End Function

        Public Sub SetCPNull()
            Me(Me.tableDtSeguimiento.CPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.PoblacionColumn)
        End Function

        Public Sub SetPoblacionNull()
            Me(Me.tableDtSeguimiento.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefono1Null() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.Telefono1Column)
        End Function

        Public Sub SetTelefono1Null()
            Me(Me.tableDtSeguimiento.Telefono1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTelefono2Null() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.Telefono2Column)
        End Function

        Public Sub SetTelefono2Null()
            Me(Me.tableDtSeguimiento.Telefono2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.EmailColumn)
        End Function

        Public Sub SetEmailNull()
            Me(Me.tableDtSeguimiento.EmailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsResponsableNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.ResponsableColumn)
        End Function

        Public Sub SetResponsableNull()
            Me(Me.tableDtSeguimiento.ResponsableColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDireccion_TrazNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.Direccion_TrazColumn)
        End Function

        Public Sub SetDireccion_TrazNull()
            Me(Me.tableDtSeguimiento.Direccion_TrazColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCP_TrazNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.CP_TrazColumn)
        End Function

        Public Sub SetCP_TrazNull()
            Me(Me.tableDtSeguimiento.CP_TrazColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacion_TrazNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.Poblacion_TrazColumn)
        End Function

        Public Sub SetPoblacion_TrazNull()
            Me(Me.tableDtSeguimiento.Poblacion_TrazColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsResponsable1_TrazNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.Responsable1_TrazColumn)
        End Function

        Public Sub SetResponsable1_TrazNull()
            Me(Me.tableDtSeguimiento.Responsable1_TrazColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsResponsable2_TrazNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.Responsable2_TrazColumn)
        End Function

        Public Sub SetResponsable2_TrazNull()
            Me(Me.tableDtSeguimiento.Responsable2_TrazColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmail_TrazNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.Email_TrazColumn)
        End Function

        Public Sub SetEmail_TrazNull()
            Me(Me.tableDtSeguimiento.Email_TrazColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_HastaNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento.Fecha_HastaColumn)
        End Function

        Public Sub SetFecha_HastaNull()
            Me(Me.tableDtSeguimiento.Fecha_HastaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtSeguimientoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtSeguimientoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtSeguimientoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtSeguimientoRow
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

    Partial Public Class DtCajaLinDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCajaLinRow)

        Private columnNum_Concepto As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnEntrada_Salida As Global.System.Data.DataColumn

        Private columnControl As Global.System.Data.DataColumn

        Private columnImpEnt As Global.System.Data.DataColumn

        Private columnImpSal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtCajaLin"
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

        Public ReadOnly Property Num_ConceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Concepto
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Entrada_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada_Salida
            End Get
        End Property

        Public ReadOnly Property ControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl
            End Get
        End Property

        Public ReadOnly Property ImpEntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpEnt
            End Get
        End Property

        Public ReadOnly Property ImpSalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpSal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtCajaLinRow
            Get
                Return CType(Me.Rows(index),DtCajaLinRow)
            End Get
        End Property

        Public Event DtCajaLinRowChanging As DtCajaLinRowChangeEventHandler

        Public Event DtCajaLinRowChanged As DtCajaLinRowChangeEventHandler

        Public Event DtCajaLinRowDeleting As DtCajaLinRowChangeEventHandler

        Public Event DtCajaLinRowDeleted As DtCajaLinRowChangeEventHandler

        Public Overloads Sub AddDtCajaLinRow(ByVal row As DtCajaLinRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtCajaLinRow(ByVal Num_Concepto As Decimal, ByVal Descripcion As String, ByVal Entrada_Salida As Decimal, ByVal Control As Decimal, ByVal ImpEnt As Decimal, ByVal ImpSal As Decimal) As DtCajaLinRow
            Dim rowDtCajaLinRow As DtCajaLinRow = CType(Me.NewRow,DtCajaLinRow)
            Dim columnValuesArray() As Object = New Object() {Num_Concepto, Descripcion, Entrada_Salida, Control, ImpEnt, ImpSal}
            rowDtCajaLinRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtCajaLinRow)
            Return rowDtCajaLinRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCajaLinDataTable = CType(MyBase.Clone,DtCajaLinDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCajaLinDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNum_Concepto = MyBase.Columns("Num_Concepto")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnEntrada_Salida = MyBase.Columns("Entrada_Salida")
            Me.columnControl = MyBase.Columns("Control")
            Me.columnImpEnt = MyBase.Columns("ImpEnt")
            Me.columnImpSal = MyBase.Columns("ImpSal")
        End Sub

        Private Sub InitClass()
            Me.columnNum_Concepto = New Global.System.Data.DataColumn("Num_Concepto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Concepto)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnEntrada_Salida = New Global.System.Data.DataColumn("Entrada_Salida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada_Salida)
            Me.columnControl = New Global.System.Data.DataColumn("Control", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl)
            Me.columnImpEnt = New Global.System.Data.DataColumn("ImpEnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpEnt)
            Me.columnImpSal = New Global.System.Data.DataColumn("ImpSal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpSal)
        End Sub

        Public Function NewDtCajaLinRow() As DtCajaLinRow
            Return CType(Me.NewRow,DtCajaLinRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCajaLinRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCajaLinRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtCajaLinRowChanged(Me, New DtCajaLinRowChangeEvent(CType(e.Row,DtCajaLinRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtCajaLinRowChanging(Me, New DtCajaLinRowChangeEvent(CType(e.Row,DtCajaLinRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtCajaLinRowDeleted(Me, New DtCajaLinRowChangeEvent(CType(e.Row,DtCajaLinRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtCajaLinRowDeleting(Me, New DtCajaLinRowChangeEvent(CType(e.Row,DtCajaLinRow), e.Action))
        End Sub

        Public Sub RemoveDtCajaLinRow(ByVal row As DtCajaLinRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtCajaLinRow
        Inherits Global.System.Data.DataRow

        Private tableDtCajaLin As DtCajaLinDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCajaLin = CType(Me.Table,DtCajaLinDataTable)
        End Sub

        Public Property Num_Concepto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaLin.Num_ConceptoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Concepto' in table 'DtCajaLin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaLin.Num_ConceptoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaLin.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtCajaLin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaLin.DescripcionColumn) = value
            End Set
        End Property

        Public Property Entrada_Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaLin.Entrada_SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrada_Salida' in table 'DtCajaLin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaLin.Entrada_SalidaColumn) = value
            End Set
        End Property

        Public Property Control() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaLin.ControlColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control' in table 'DtCajaLin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaLin.ControlColumn) = value
            End Set
        End Property

        Public Property ImpEnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaLin.ImpEntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpEnt' in table 'DtCajaLin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaLin.ImpEntColumn) = value
            End Set
        End Property

        Public Property ImpSal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaLin.ImpSalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpSal' in table 'DtCajaLin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaLin.ImpSalColumn) = value
            End Set
        End Property

        Public Function IsNum_ConceptoNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaLin.Num_ConceptoColumn)
        End Function

        Public Sub SetNum_ConceptoNull()
            Me(Me.tableDtCajaLin.Num_ConceptoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaLin.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtCajaLin.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEntrada_SalidaNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaLin.Entrada_SalidaColumn)
        End Function

        Public Sub SetEntrada_SalidaNull()
            Me(Me.tableDtCajaLin.Entrada_SalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsControlNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaLin.ControlColumn)
        End Function

        Public Sub SetControlNull()
            Me(Me.tableDtCajaLin.ControlColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpEntNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaLin.ImpEntColumn)
        End Function

        Public Sub SetImpEntNull()
            Me(Me.tableDtCajaLin.ImpEntColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpSalNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaLin.ImpSalColumn)
        End Function

        Public Sub SetImpSalNull()
            Me(Me.tableDtCajaLin.ImpSalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtCajaLinRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtCajaLinRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtCajaLinRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtCajaLinRow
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

    Partial Public Class FpCajaDataTable
        Inherits Global.System.Data.TypedTableBase(Of FpCajaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnNumerico1 As Global.System.Data.DataColumn

        Private columnNumerico2 As Global.System.Data.DataColumn

        Private columnNumerico3 As Global.System.Data.DataColumn

        Private columnNumericoInt1 As Global.System.Data.DataColumn

        Private columnNumericoInt2 As Global.System.Data.DataColumn

        Private columnNumericoInt3 As Global.System.Data.DataColumn

        Private columnCadena1 As Global.System.Data.DataColumn

        Private columnCadena2 As Global.System.Data.DataColumn

        Private columnCadena3 As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FpCaja"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Numerico1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico1
            End Get
        End Property

        Public ReadOnly Property Numerico2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico2
            End Get
        End Property

        Public ReadOnly Property Numerico3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico3
            End Get
        End Property

        Public ReadOnly Property NumericoInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt1
            End Get
        End Property

        Public ReadOnly Property NumericoInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt2
            End Get
        End Property

        Public ReadOnly Property NumericoInt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt3
            End Get
        End Property

        Public ReadOnly Property Cadena1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena1
            End Get
        End Property

        Public ReadOnly Property Cadena2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena2
            End Get
        End Property

        Public ReadOnly Property Cadena3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena3
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FpCajaRow
            Get
                Return CType(Me.Rows(index),FpCajaRow)
            End Get
        End Property

        Public Event FpCajaRowChanging As FpCajaRowChangeEventHandler

        Public Event FpCajaRowChanged As FpCajaRowChangeEventHandler

        Public Event FpCajaRowDeleting As FpCajaRowChangeEventHandler

        Public Event FpCajaRowDeleted As FpCajaRowChangeEventHandler

        Public Overloads Sub AddFpCajaRow(ByVal row As FpCajaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFpCajaRow(ByVal Codigo As Decimal, ByVal Fecha As Date, ByVal Numerico1 As Decimal, ByVal Numerico2 As Decimal, ByVal Numerico3 As Decimal, ByVal NumericoInt1 As Integer, ByVal NumericoInt2 As Integer, ByVal NumericoInt3 As Integer, ByVal Cadena1 As String, ByVal Cadena2 As String, ByVal Cadena3 As String, ByVal Terminal As Decimal) As FpCajaRow
            Dim rowFpCajaRow As FpCajaRow = CType(Me.NewRow,FpCajaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha, Numerico1, Numerico2, Numerico3, NumericoInt1, NumericoInt2, NumericoInt3, Cadena1, Cadena2, Cadena3, Terminal}
            rowFpCajaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFpCajaRow)
            Return rowFpCajaRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FpCajaDataTable = CType(MyBase.Clone,FpCajaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FpCajaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumerico1 = MyBase.Columns("Numerico1")
            Me.columnNumerico2 = MyBase.Columns("Numerico2")
            Me.columnNumerico3 = MyBase.Columns("Numerico3")
            Me.columnNumericoInt1 = MyBase.Columns("NumericoInt1")
            Me.columnNumericoInt2 = MyBase.Columns("NumericoInt2")
            Me.columnNumericoInt3 = MyBase.Columns("NumericoInt3")
            Me.columnCadena1 = MyBase.Columns("Cadena1")
            Me.columnCadena2 = MyBase.Columns("Cadena2")
            Me.columnCadena3 = MyBase.Columns("Cadena3")
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumerico1 = New Global.System.Data.DataColumn("Numerico1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico1)
            Me.columnNumerico2 = New Global.System.Data.DataColumn("Numerico2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico2)
            Me.columnNumerico3 = New Global.System.Data.DataColumn("Numerico3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico3)
            Me.columnNumericoInt1 = New Global.System.Data.DataColumn("NumericoInt1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt1)
            Me.columnNumericoInt2 = New Global.System.Data.DataColumn("NumericoInt2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt2)
            Me.columnNumericoInt3 = New Global.System.Data.DataColumn("NumericoInt3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt3)
            Me.columnCadena1 = New Global.System.Data.DataColumn("Cadena1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena1)
            Me.columnCadena2 = New Global.System.Data.DataColumn("Cadena2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena2)
            Me.columnCadena3 = New Global.System.Data.DataColumn("Cadena3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena3)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
        End Sub

        Public Function NewFpCajaRow() As FpCajaRow
            Return CType(Me.NewRow,FpCajaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FpCajaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FpCajaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FpCajaRowChanged(Me, New FpCajaRowChangeEvent(CType(e.Row,FpCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FpCajaRowChanging(Me, New FpCajaRowChangeEvent(CType(e.Row,FpCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FpCajaRowDeleted(Me, New FpCajaRowChangeEvent(CType(e.Row,FpCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FpCajaRowDeleting(Me, New FpCajaRowChangeEvent(CType(e.Row,FpCajaRow), e.Action))
        End Sub

        Public Sub RemoveFpCajaRow(ByVal row As FpCajaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FpCajaRow
        Inherits Global.System.Data.DataRow

        Private tableFpCaja As FpCajaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFpCaja = CType(Me.Table,FpCajaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.CodigoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.FechaColumn) = value
            End Set
        End Property

        Public Property Numerico1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.Numerico1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico1' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.Numerico1Column) = value
            End Set
        End Property

        Public Property Numerico2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.Numerico2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico2' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.Numerico2Column) = value
            End Set
        End Property

        Public Property Numerico3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.Numerico3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico3' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.Numerico3Column) = value
            End Set
        End Property

        Public Property NumericoInt1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.NumericoInt1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt1' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.NumericoInt1Column) = value
            End Set
        End Property

        Public Property NumericoInt2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.NumericoInt2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt2' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.NumericoInt2Column) = value
            End Set
        End Property

        Public Property NumericoInt3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.NumericoInt3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt3' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.NumericoInt3Column) = value
            End Set
        End Property

        Public Property Cadena1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.Cadena1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena1' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.Cadena1Column) = value
            End Set
        End Property

        Public Property Cadena2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.Cadena2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena2' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.Cadena2Column) = value
            End Set
        End Property

        Public Property Cadena3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.Cadena3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena3' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.Cadena3Column) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFpCaja.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'FpCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFpCaja.TerminalColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableFpCaja.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableFpCaja.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableFpCaja.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableFpCaja.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico1Null() As Boolean
            Return Me.IsNull(Me.tableFpCaja.Numerico1Column)
        End Function

        Public Sub SetNumerico1Null()
            Me(Me.tableFpCaja.Numerico1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico2Null() As Boolean
            Return Me.IsNull(Me.tableFpCaja.Numerico2Column)
        End Function

        Public Sub SetNumerico2Null()
            Me(Me.tableFpCaja.Numerico2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico3Null() As Boolean
            Return Me.IsNull(Me.tableFpCaja.Numerico3Column)
        End Function

        Public Sub SetNumerico3Null()
            Me(Me.tableFpCaja.Numerico3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt1Null() As Boolean
            Return Me.IsNull(Me.tableFpCaja.NumericoInt1Column)
        End Function

        Public Sub SetNumericoInt1Null()
            Me(Me.tableFpCaja.NumericoInt1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt2Null() As Boolean
            Return Me.IsNull(Me.tableFpCaja.NumericoInt2Column)
        End Function

        Public Sub SetNumericoInt2Null()
            Me(Me.tableFpCaja.NumericoInt2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt3Null() As Boolean
            Return Me.IsNull(Me.tableFpCaja.NumericoInt3Column)
        End Function

        Public Sub SetNumericoInt3Null()
            Me(Me.tableFpCaja.NumericoInt3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena1Null() As Boolean
            Return Me.IsNull(Me.tableFpCaja.Cadena1Column)
        End Function

        Public Sub SetCadena1Null()
            Me(Me.tableFpCaja.Cadena1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena2Null() As Boolean
            Return Me.IsNull(Me.tableFpCaja.Cadena2Column)
        End Function

        Public Sub SetCadena2Null()
            Me(Me.tableFpCaja.Cadena2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena3Null() As Boolean
            Return Me.IsNull(Me.tableFpCaja.Cadena3Column)
        End Function

        Public Sub SetCadena3Null()
            Me(Me.tableFpCaja.Cadena3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableFpCaja.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableFpCaja.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class FpCajaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FpCajaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FpCajaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FpCajaRow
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
