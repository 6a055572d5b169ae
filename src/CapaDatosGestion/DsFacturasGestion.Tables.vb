Option Strict Off
Option Explicit On

'Members of the typed DataSet DsFacturasGestion that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsFacturasGestion
    Inherits Global.System.Data.DataSet


    Private Sub InitClass()
        Me.DataSetName = "DsFacturasGestion"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsFacturasGestion.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFacturasVenta_Lineas = New FacturasVenta_LineasDataTable()
        MyBase.Tables.Add(Me.tableFacturasVenta_Lineas)
        Me.tableFacturasVenta_Cabecera = New FacturasVenta_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableFacturasVenta_Cabecera)
        Me.tableFacturasVenta_Vto = New FacturasVenta_VtoDataTable()
        MyBase.Tables.Add(Me.tableFacturasVenta_Vto)
        Me.tableFacturasVentaLineasDetalle = New FacturasVentaLineasDetalleDataTable()
        MyBase.Tables.Add(Me.tableFacturasVentaLineasDetalle)
        Me.tableFacturasVentaImpresionAux = New FacturasVentaImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableFacturasVentaImpresionAux)
        Me.tableVistaRemesas = New VistaRemesasDataTable()
        MyBase.Tables.Add(Me.tableVistaRemesas)
        Me.tableVistaLineasFactura = New VistaLineasFacturaDataTable()
        MyBase.Tables.Add(Me.tableVistaLineasFactura)
        Me.tableVistaSubLineasFactura = New VistaSubLineasFacturaDataTable()
        MyBase.Tables.Add(Me.tableVistaSubLineasFactura)
        Me.tableVistaSeleccionManualVto = New VistaSeleccionManualVtoDataTable()
        MyBase.Tables.Add(Me.tableVistaSeleccionManualVto)
        Me.tableVistaRemesasSEPA = New VistaRemesasSEPADataTable()
        MyBase.Tables.Add(Me.tableVistaRemesasSEPA)
        Me.tableVistaSeleccionManualVto_SEPA = New VistaSeleccionManualVto_SEPADataTable()
        MyBase.Tables.Add(Me.tableVistaSeleccionManualVto_SEPA)
        Me.tableVistaResumenFacturasPorFecha = New VistaResumenFacturasPorFechaDataTable()
        MyBase.Tables.Add(Me.tableVistaResumenFacturasPorFecha)
        Me.tableFacturasVentaVencimientosImpresionAux = New FacturasVentaVencimientosImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableFacturasVentaVencimientosImpresionAux)
        Me.tableFacturasVentaNSeriesImpresionAux = New FacturasVentaNSeriesImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableFacturasVentaNSeriesImpresionAux)
        Me.tableAlbaranesVentaSublineasTyCImpresionAux = New AlbaranesVentaSublineasTyCImpresionAuxDataTable()
        MyBase.Tables.Add(Me.tableAlbaranesVentaSublineasTyCImpresionAux)
        ' An invoice's lines (one a delivery note) and due dates; a note's lines and serial numbers.
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_FacturasVenta_Lineas_FacturasVenta_Cabecera", New Global.System.Data.DataColumn() {Me.tableFacturasVenta_Cabecera.Columns("Serie"), Me.tableFacturasVenta_Cabecera.Columns("Num_Factura")}, New Global.System.Data.DataColumn() {Me.tableFacturasVenta_Lineas.Columns("Serie"), Me.tableFacturasVenta_Lineas.Columns("Num_Factura")}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_Facturasventa_Vto_Facturasventa_Cabecera", New Global.System.Data.DataColumn() {Me.tableFacturasVenta_Cabecera.Columns("Serie"), Me.tableFacturasVenta_Cabecera.Columns("Num_Factura")}, New Global.System.Data.DataColumn() {Me.tableFacturasVenta_Vto.Columns("Serie"), Me.tableFacturasVenta_Vto.Columns("Num_Factura")}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FacturasVenta_Lineas_FacturasVentaLineasDetalle", New Global.System.Data.DataColumn() {Me.tableFacturasVenta_Lineas.Columns("Serie_Albaran"), Me.tableFacturasVenta_Lineas.Columns("Num_Albaran")}, New Global.System.Data.DataColumn() {Me.tableFacturasVentaLineasDetalle.Columns("Serie"), Me.tableFacturasVentaLineasDetalle.Columns("Num_Albaran")}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FacturasVentaLineasDetalle_FacturasVentaNSeriesImpresionAux", New Global.System.Data.DataColumn() {Me.tableFacturasVentaLineasDetalle.Columns("Serie"), Me.tableFacturasVentaLineasDetalle.Columns("Num_Albaran"), Me.tableFacturasVentaLineasDetalle.Columns("Linea")}, New Global.System.Data.DataColumn() {Me.tableFacturasVentaNSeriesImpresionAux.Columns("Serie"), Me.tableFacturasVentaNSeriesImpresionAux.Columns("Num_Albaran"), Me.tableFacturasVentaNSeriesImpresionAux.Columns("Linea")}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("FacturasVenta_Lineas_VistaLineasFactura", New Global.System.Data.DataColumn() {Me.tableFacturasVenta_Lineas.Columns("Serie_Albaran"), Me.tableFacturasVenta_Lineas.Columns("Num_Albaran")}, New Global.System.Data.DataColumn() {Me.tableVistaLineasFactura.Columns("Serie"), Me.tableVistaLineasFactura.Columns("Num_Albaran")}, false))
        Me.Relations.Add(New Global.System.Data.DataRelation("VistaLineasFactura_VistaSubLineasFactura", New Global.System.Data.DataColumn() {Me.tableVistaLineasFactura.Columns("Serie"), Me.tableVistaLineasFactura.Columns("Num_Albaran"), Me.tableVistaLineasFactura.Columns("Linea")}, New Global.System.Data.DataColumn() {Me.tableVistaSubLineasFactura.Columns("Serie"), Me.tableVistaSubLineasFactura.Columns("Num_Albaran"), Me.tableVistaSubLineasFactura.Columns("Linea")}, false))
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub FacturasVenta_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasVenta_LineasRowChangeEvent)

    Public Delegate Sub FacturasVenta_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasVenta_CabeceraRowChangeEvent)

    Public Delegate Sub FacturasVenta_VtoRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasVenta_VtoRowChangeEvent)

    Public Delegate Sub FacturasVentaLineasDetalleRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasVentaLineasDetalleRowChangeEvent)

    Public Delegate Sub FacturasVentaImpresionAuxRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasVentaImpresionAuxRowChangeEvent)

    Public Delegate Sub VistaRemesasRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaRemesasRowChangeEvent)

    Public Delegate Sub VistaLineasFacturaRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaLineasFacturaRowChangeEvent)

    Public Delegate Sub VistaSubLineasFacturaRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaSubLineasFacturaRowChangeEvent)

    Public Delegate Sub VistaSeleccionManualVtoRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaSeleccionManualVtoRowChangeEvent)

    Public Delegate Sub VistaRemesasSEPARowChangeEventHandler(ByVal sender As Object, ByVal e As VistaRemesasSEPARowChangeEvent)

    Public Delegate Sub VistaSeleccionManualVto_SEPARowChangeEventHandler(ByVal sender As Object, ByVal e As VistaSeleccionManualVto_SEPARowChangeEvent)

    Public Delegate Sub VistaResumenFacturasPorFechaRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaResumenFacturasPorFechaRowChangeEvent)

    Public Delegate Sub FacturasVentaVencimientosImpresionAuxRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasVentaVencimientosImpresionAuxRowChangeEvent)

    Public Delegate Sub FacturasVentaNSeriesImpresionAuxRowChangeEventHandler(ByVal sender As Object, ByVal e As FacturasVentaNSeriesImpresionAuxRowChangeEvent)

    Public Delegate Sub AlbaranesVentaSublineasTyCImpresionAuxRowChangeEventHandler(ByVal sender As Object, ByVal e As AlbaranesVentaSublineasTyCImpresionAuxRowChangeEvent)

    Partial Public Class FacturasVenta_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVenta_LineasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasVenta_Lineas"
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

        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Serie_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Albaran
            End Get
        End Property

        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property

        Public ReadOnly Property Fecha_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Albaran
            End Get
        End Property

        Public ReadOnly Property Total_BasesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Bases
            End Get
        End Property

        Public ReadOnly Property Total_IvasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ivas
            End Get
        End Property

        Public ReadOnly Property Total_RecargosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Recargos
            End Get
        End Property

        Public ReadOnly Property Total_Punto_VerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Punto_Verde
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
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

        Public ReadOnly Property Porcen_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva1
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva2
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva3
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva4
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva5
            End Get
        End Property

        Public ReadOnly Property Impor_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva1
            End Get
        End Property

        Public ReadOnly Property Impor_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva2
            End Get
        End Property

        Public ReadOnly Property Impor_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva3
            End Get
        End Property

        Public ReadOnly Property Impor_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva4
            End Get
        End Property

        Public ReadOnly Property Impor_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva5
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec1
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec2
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec3
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec4
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec5
            End Get
        End Property

        Public ReadOnly Property Impor_Rec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec1
            End Get
        End Property

        Public ReadOnly Property Impor_Rec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec2
            End Get
        End Property

        Public ReadOnly Property Impor_Rec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec3
            End Get
        End Property

        Public ReadOnly Property Impor_Rec4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec4
            End Get
        End Property

        Public ReadOnly Property Impor_Rec5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec5
            End Get
        End Property

        Public ReadOnly Property Total_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_1
            End Get
        End Property

        Public ReadOnly Property Total_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_2
            End Get
        End Property

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FacturasVenta_LineasRowDeleting(Me, New FacturasVenta_LineasRowChangeEvent(CType(e.Row,FacturasVenta_LineasRow), e.Action))
        End Sub

        Public Sub RemoveFacturasVenta_LineasRow(ByVal row As FacturasVenta_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FacturasVenta_LineasRow
        Inherits Global.System.Data.DataRow
        Private tableFacturasVenta_Lineas As FacturasVenta_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasVenta_Lineas = CType(Me.Table,FacturasVenta_LineasDataTable)
        End Sub

        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.SerieColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Num_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Serie_Albaran() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Serie_AlbaranColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Serie_AlbaranColumn) = value
            End Set
        End Property

        Public Property Num_Albaran() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Num_AlbaranColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Property Fecha_Albaran() As Date
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Fecha_AlbaranColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Fecha_AlbaranColumn) = value
            End Set
        End Property

        Public Property Total_Bases() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Total_BasesColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Total_BasesColumn) = value
            End Set
        End Property

        Public Property Total_Ivas() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Total_IvasColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Total_IvasColumn) = value
            End Set
        End Property

        Public Property Total_Recargos() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Total_RecargosColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Total_RecargosColumn) = value
            End Set
        End Property

        Public Property Total_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Total_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Total_Punto_VerdeColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.TotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.TotalColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Base1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Base2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Base3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Base4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Base5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Base5Column) = value
            End Set
        End Property

        Public Property Porcen_Iva1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Porcen_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Porcen_Iva1Column) = value
            End Set
        End Property

        Public Property Porcen_Iva2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Porcen_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Porcen_Iva2Column) = value
            End Set
        End Property

        Public Property Porcen_Iva3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Porcen_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Porcen_Iva3Column) = value
            End Set
        End Property

        Public Property Porcen_Iva4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Porcen_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Porcen_Iva4Column) = value
            End Set
        End Property

        Public Property Porcen_Iva5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Porcen_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Porcen_Iva5Column) = value
            End Set
        End Property

        Public Property Impor_Iva1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Impor_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Impor_Iva1Column) = value
            End Set
        End Property

        Public Property Impor_Iva2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Impor_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Impor_Iva2Column) = value
            End Set
        End Property

        Public Property Impor_Iva3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Impor_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Impor_Iva3Column) = value
            End Set
        End Property

        Public Property Impor_Iva4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Impor_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Impor_Iva4Column) = value
            End Set
        End Property

        Public Property Impor_Iva5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Impor_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Impor_Iva5Column) = value
            End Set
        End Property

        Public Property Porcen_Rec1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Porcen_Rec1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Porcen_Rec1Column) = value
            End Set
        End Property

        Public Property Porcen_Rec2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Porcen_Rec2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Porcen_Rec2Column) = value
            End Set
        End Property

        Public Property Porcen_Rec3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Porcen_Rec3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Porcen_Rec3Column) = value
            End Set
        End Property

        Public Property Porcen_Rec4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Porcen_Rec4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Porcen_Rec4Column) = value
            End Set
        End Property

        Public Property Porcen_Rec5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Porcen_Rec5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Porcen_Rec5Column) = value
            End Set
        End Property

        Public Property Impor_Rec1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Impor_Rec1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Impor_Rec1Column) = value
            End Set
        End Property

        Public Property Impor_Rec2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Impor_Rec2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Impor_Rec2Column) = value
            End Set
        End Property

        Public Property Impor_Rec3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Impor_Rec3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Impor_Rec3Column) = value
            End Set
        End Property

        Public Property Impor_Rec4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Impor_Rec4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Impor_Rec4Column) = value
            End Set
        End Property

        Public Property Impor_Rec5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Impor_Rec5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Impor_Rec5Column) = value
            End Set
        End Property

        Public Property Total_1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Total_1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Total_1Column) = value
            End Set
        End Property

        Public Property Total_2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Total_2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Total_2Column) = value
            End Set
        End Property

        Public Property Total_3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Total_3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Total_3Column) = value
            End Set
        End Property

        Public Property Total_4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Total_4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Total_4Column) = value
            End Set
        End Property

        Public Property Total_5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Total_5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Total_5Column) = value
            End Set
        End Property

        Public Property Referencia_Albaran() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Lineas.Referencia_AlbaranColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Lineas.Referencia_AlbaranColumn) = value
            End Set
        End Property
    End Class

    Public Class FacturasVenta_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FacturasVenta_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FacturasVenta_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FacturasVenta_LineasRow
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

    Partial Public Class FacturasVenta_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVenta_CabeceraRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasVenta_Cabecera"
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

        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva1
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec1
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Impor_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva1
            End Get
        End Property

        Public ReadOnly Property Impor_Rec1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec1
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva2
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec2
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Impor_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva2
            End Get
        End Property

        Public ReadOnly Property Impor_Rec2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec2
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva3
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec3
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Impor_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva3
            End Get
        End Property

        Public ReadOnly Property Impor_Rec3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec3
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva4
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec4
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Impor_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva4
            End Get
        End Property

        Public ReadOnly Property Impor_Rec4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec4
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva5
            End Get
        End Property

        Public ReadOnly Property Porcen_Rec5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Rec5
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property Impor_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva5
            End Get
        End Property

        Public ReadOnly Property Impor_Rec5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Rec5
            End Get
        End Property

        Public ReadOnly Property Total_BasesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Bases
            End Get
        End Property

        Public ReadOnly Property Total_Base_Antes_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Antes_Dto
            End Get
        End Property

        Public ReadOnly Property Total_IvasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ivas
            End Get
        End Property

        Public ReadOnly Property Total_RecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Rec
            End Get
        End Property

        Public ReadOnly Property Total_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Factura
            End Get
        End Property

        Public ReadOnly Property Nombre_FiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal
            End Get
        End Property

        Public ReadOnly Property Nombre_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Comercial
            End Get
        End Property

        Public ReadOnly Property Direccion1_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Cliente
            End Get
        End Property

        Public ReadOnly Property Direccion2_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Cliente
            End Get
        End Property

        Public ReadOnly Property CP_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Cliente
            End Get
        End Property

        Public ReadOnly Property Poblacion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Cliente
            End Get
        End Property

        Public ReadOnly Property Provincia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Cliente
            End Get
        End Property

        Public ReadOnly Property Direccion1_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Envio
            End Get
        End Property

        Public ReadOnly Property Direccion2_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Envio
            End Get
        End Property

        Public ReadOnly Property CP_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Envio
            End Get
        End Property

        Public ReadOnly Property Poblacion_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Envio
            End Get
        End Property

        Public ReadOnly Property Provincia_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Envio
            End Get
        End Property

        Public ReadOnly Property EMail_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Envio
            End Get
        End Property

        Public ReadOnly Property Total_Punto_VerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Punto_Verde
            End Get
        End Property

        Public ReadOnly Property Porcen_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Dto
            End Get
        End Property

        Public ReadOnly Property Importe_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Dto
            End Get
        End Property

        Public ReadOnly Property Porcen_Reten_FiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Reten_Fiscal
            End Get
        End Property

        Public ReadOnly Property Base_Reten_FiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_Reten_Fiscal
            End Get
        End Property

        Public ReadOnly Property Importe_Reten_FiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Reten_Fiscal
            End Get
        End Property

        Public ReadOnly Property Porcen_Reten_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Reten_Comercial
            End Get
        End Property

        Public ReadOnly Property Base_Reten_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_Reten_Comercial
            End Get
        End Property

        Public ReadOnly Property Importe_Reten_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Reten_Comercial
            End Get
        End Property

        Public ReadOnly Property Total_A_LiquidarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_A_Liquidar
            End Get
        End Property

        Public ReadOnly Property Inicio_Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInicio_Cta_IBAN
            End Get
        End Property

        Public ReadOnly Property Cuenta_CorrienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Corriente
            End Get
        End Property

        Public ReadOnly Property Cobros_Total_PagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCobros_Total_Pagado
            End Get
        End Property

        Public ReadOnly Property Cobros_Total_PendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCobros_Total_Pendiente
            End Get
        End Property

        Public ReadOnly Property Tipo_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Remesa
            End Get
        End Property

        Public ReadOnly Property Porcen_Dto_ProntoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Dto_ProntoPago
            End Get
        End Property

        Public ReadOnly Property Importe_Dto_ProntoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Dto_ProntoPago
            End Get
        End Property

        Public ReadOnly Property Porcen_FinanciacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Financiacion
            End Get
        End Property

        Public ReadOnly Property Importe_FinanciacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Financiacion
            End Get
        End Property

        Public ReadOnly Property Base_Dto_ProntoPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_Dto_ProntoPago
            End Get
        End Property

        Public ReadOnly Property Base_FinanciacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase_Financiacion
            End Get
        End Property

        Public ReadOnly Property Nif_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif_Cliente
            End Get
        End Property

        Public ReadOnly Property Enviado_ComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviado_Comunicaciones
            End Get
        End Property

        Public ReadOnly Property Recibido_ComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibido_Comunicaciones
            End Get
        End Property

        Public ReadOnly Property Es_FraRectificadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_FraRectificada
            End Get
        End Property

        Public ReadOnly Property Fra_Rectidicada_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectidicada_Serie
            End Get
        End Property

        Public ReadOnly Property Fra_Rectificada_NumFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_NumFactura
            End Get
        End Property

        Public ReadOnly Property Fra_Rectificada_FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_Fecha
            End Get
        End Property

        Public ReadOnly Property Fra_Rectificada_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_Importe
            End Get
        End Property

        Public ReadOnly Property Fra_Rectificada_Concepto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_Concepto1
            End Get
        End Property

        Public ReadOnly Property Fra_Rectificada_Concepto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_Concepto2
            End Get
        End Property

        Public ReadOnly Property Fra_Rectificada_Concepto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada_Concepto3
            End Get
        End Property

        Public ReadOnly Property DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelegacion
            End Get
        End Property

        Public ReadOnly Property Nombre_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Delegacion
            End Get
        End Property

        Public ReadOnly Property Direccion1_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Delegacion
            End Get
        End Property

        Public ReadOnly Property Direccion2_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Delegacion
            End Get
        End Property

        Public ReadOnly Property CP_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Delegacion
            End Get
        End Property

        Public ReadOnly Property Poblacion_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Delegacion
            End Get
        End Property

        Public ReadOnly Property Provincia_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Delegacion
            End Get
        End Property

        Public ReadOnly Property EMail_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Delegacion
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

        Public ReadOnly Property TelefonoMovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoMovil
            End Get
        End Property

        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        Public ReadOnly Property E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail
            End Get
        End Property

        Public ReadOnly Property Telefono1_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1_Delegacion
            End Get
        End Property

        Public ReadOnly Property Telefono2_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2_Delegacion
            End Get
        End Property

        Public ReadOnly Property TelefonoMovil_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoMovil_Delegacion
            End Get
        End Property

        Public ReadOnly Property Fax_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_Delegacion
            End Get
        End Property

        Public ReadOnly Property Telefono1_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1_Envio
            End Get
        End Property

        Public ReadOnly Property Telefono2_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2_Envio
            End Get
        End Property

        Public ReadOnly Property TelefonoMovil_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonoMovil_Envio
            End Get
        End Property

        Public ReadOnly Property Fax_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_Envio
            End Get
        End Property

        Public ReadOnly Property TipoDocumento_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento_Cliente
            End Get
        End Property

        Public ReadOnly Property ControlFiscalIdentificativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFiscalIdentificativo
            End Get
        End Property

        Public ReadOnly Property ControlFiscalQRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFiscalQR
            End Get
        End Property

        Public ReadOnly Property ControlFiscalIdentificativo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFiscalIdentificativo1
            End Get
        End Property

        Public ReadOnly Property ControlFiscalIdentificativo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlFiscalIdentificativo2
            End Get
        End Property

        Public ReadOnly Property Num_ImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Impresiones
            End Get
        End Property

        Public ReadOnly Property Enviado_WebLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviado_WebLink
            End Get
        End Property

        Public ReadOnly Property CodigoPaisResidencia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPaisResidencia_Cliente
            End Get
        End Property

        Public ReadOnly Property VendedorNIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorNIF
            End Get
        End Property

        Public ReadOnly Property Fecha_SistemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Sistema
            End Get
        End Property

        Public ReadOnly Property Fecha_OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Operacion
            End Get
        End Property

        Public ReadOnly Property Nombre_Fiscal_LargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal_Largo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasVenta_CabeceraRow
            Get
                Return CType(Me.Rows(index),FacturasVenta_CabeceraRow)
            End Get
        End Property

        Public Event FacturasVenta_CabeceraRowChanging As FacturasVenta_CabeceraRowChangeEventHandler

        Public Event FacturasVenta_CabeceraRowChanged As FacturasVenta_CabeceraRowChangeEventHandler

        Public Event FacturasVenta_CabeceraRowDeleting As FacturasVenta_CabeceraRowChangeEventHandler

        Public Event FacturasVenta_CabeceraRowDeleted As FacturasVenta_CabeceraRowChangeEventHandler

        Public Overloads Sub AddFacturasVenta_CabeceraRow(ByVal row As FacturasVenta_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewFacturasVenta_CabeceraRow() As FacturasVenta_CabeceraRow
            Return CType(Me.NewRow,FacturasVenta_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasVenta_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasVenta_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FacturasVenta_CabeceraRowChanged(Me, New FacturasVenta_CabeceraRowChangeEvent(CType(e.Row,FacturasVenta_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FacturasVenta_CabeceraRowChanging(Me, New FacturasVenta_CabeceraRowChangeEvent(CType(e.Row,FacturasVenta_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FacturasVenta_CabeceraRowDeleted(Me, New FacturasVenta_CabeceraRowChangeEvent(CType(e.Row,FacturasVenta_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FacturasVenta_CabeceraRowDeleting(Me, New FacturasVenta_CabeceraRowChangeEvent(CType(e.Row,FacturasVenta_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveFacturasVenta_CabeceraRow(ByVal row As FacturasVenta_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FacturasVenta_CabeceraRow
        Inherits Global.System.Data.DataRow
        Private tableFacturasVenta_Cabecera As FacturasVenta_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasVenta_Cabecera = CType(Me.Table,FacturasVenta_CabeceraDataTable)
        End Sub

        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.SerieColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Num_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Date
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fecha_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Forma_PagoColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Porcen_Iva1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Iva1Column) = value
            End Set
        End Property

        Public Property Porcen_Rec1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Rec1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Rec1Column) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Base1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Base1Column) = value
            End Set
        End Property

        Public Property Impor_Iva1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Impor_Iva1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Impor_Iva1Column) = value
            End Set
        End Property

        Public Property Impor_Rec1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Impor_Rec1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Impor_Rec1Column) = value
            End Set
        End Property

        Public Property Porcen_Iva2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Iva2Column) = value
            End Set
        End Property

        Public Property Porcen_Rec2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Rec2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Rec2Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Base2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Base2Column) = value
            End Set
        End Property

        Public Property Impor_Iva2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Impor_Iva2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Impor_Iva2Column) = value
            End Set
        End Property

        Public Property Impor_Rec2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Impor_Rec2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Impor_Rec2Column) = value
            End Set
        End Property

        Public Property Porcen_Iva3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Iva3Column) = value
            End Set
        End Property

        Public Property Porcen_Rec3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Rec3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Rec3Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Base3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Base3Column) = value
            End Set
        End Property

        Public Property Impor_Iva3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Impor_Iva3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Impor_Iva3Column) = value
            End Set
        End Property

        Public Property Impor_Rec3() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Impor_Rec3Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Impor_Rec3Column) = value
            End Set
        End Property

        Public Property Porcen_Iva4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Iva4Column) = value
            End Set
        End Property

        Public Property Porcen_Rec4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Rec4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Rec4Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Base4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Base4Column) = value
            End Set
        End Property

        Public Property Impor_Iva4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Impor_Iva4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Impor_Iva4Column) = value
            End Set
        End Property

        Public Property Impor_Rec4() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Impor_Rec4Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Impor_Rec4Column) = value
            End Set
        End Property

        Public Property Porcen_Iva5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Iva5Column) = value
            End Set
        End Property

        Public Property Porcen_Rec5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Rec5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Rec5Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Base5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Base5Column) = value
            End Set
        End Property

        Public Property Impor_Iva5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Impor_Iva5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Impor_Iva5Column) = value
            End Set
        End Property

        Public Property Impor_Rec5() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Impor_Rec5Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Impor_Rec5Column) = value
            End Set
        End Property

        Public Property Total_Bases() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Total_BasesColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Total_BasesColumn) = value
            End Set
        End Property

        Public Property Total_Base_Antes_Dto() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Total_Base_Antes_DtoColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Total_Base_Antes_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Ivas() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Total_IvasColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Total_IvasColumn) = value
            End Set
        End Property

        Public Property Total_Rec() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Total_RecColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Total_RecColumn) = value
            End Set
        End Property

        Public Property Total_Factura() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Total_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Total_FacturaColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Nombre_FiscalColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Nombre_FiscalColumn) = value
            End Set
        End Property

        Public Property Nombre_Comercial() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Nombre_ComercialColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Nombre_ComercialColumn) = value
            End Set
        End Property

        Public Property Direccion1_Cliente() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Direccion1_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Direccion1_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion2_Cliente() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Direccion2_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Direccion2_ClienteColumn) = value
            End Set
        End Property

        Public Property CP_Cliente() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.CP_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.CP_ClienteColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Poblacion_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Poblacion_ClienteColumn) = value
            End Set
        End Property

        Public Property Provincia_Cliente() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Provincia_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Provincia_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion1_Envio() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Direccion1_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Direccion1_EnvioColumn) = value
            End Set
        End Property

        Public Property Direccion2_Envio() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Direccion2_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Direccion2_EnvioColumn) = value
            End Set
        End Property

        Public Property CP_Envio() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.CP_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.CP_EnvioColumn) = value
            End Set
        End Property

        Public Property Poblacion_Envio() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Poblacion_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Poblacion_EnvioColumn) = value
            End Set
        End Property

        Public Property Provincia_Envio() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Provincia_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Provincia_EnvioColumn) = value
            End Set
        End Property

        Public Property EMail_Envio() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.EMail_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.EMail_EnvioColumn) = value
            End Set
        End Property

        Public Property Total_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Total_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Total_Punto_VerdeColumn) = value
            End Set
        End Property

        Public Property Porcen_Dto() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_DtoColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_DtoColumn) = value
            End Set
        End Property

        Public Property Importe_Dto() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Importe_DtoColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Importe_DtoColumn) = value
            End Set
        End Property

        Public Property Porcen_Reten_Fiscal() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Reten_FiscalColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Reten_FiscalColumn) = value
            End Set
        End Property

        Public Property Base_Reten_Fiscal() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Base_Reten_FiscalColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Base_Reten_FiscalColumn) = value
            End Set
        End Property

        Public Property Importe_Reten_Fiscal() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Importe_Reten_FiscalColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Importe_Reten_FiscalColumn) = value
            End Set
        End Property

        Public Property Porcen_Reten_Comercial() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Reten_ComercialColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Reten_ComercialColumn) = value
            End Set
        End Property

        Public Property Base_Reten_Comercial() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Base_Reten_ComercialColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Base_Reten_ComercialColumn) = value
            End Set
        End Property

        Public Property Importe_Reten_Comercial() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Importe_Reten_ComercialColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Importe_Reten_ComercialColumn) = value
            End Set
        End Property

        Public Property Total_A_Liquidar() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Total_A_LiquidarColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Total_A_LiquidarColumn) = value
            End Set
        End Property

        Public Property Inicio_Cta_IBAN() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Inicio_Cta_IBANColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Inicio_Cta_IBANColumn) = value
            End Set
        End Property

        Public Property Cuenta_Corriente() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Cuenta_CorrienteColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Cuenta_CorrienteColumn) = value
            End Set
        End Property

        Public Property Cobros_Total_Pagado() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Cobros_Total_PagadoColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Cobros_Total_PagadoColumn) = value
            End Set
        End Property

        Public Property Cobros_Total_Pendiente() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Cobros_Total_PendienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Cobros_Total_PendienteColumn) = value
            End Set
        End Property

        Public Property Tipo_Remesa() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Tipo_RemesaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Tipo_RemesaColumn) = value
            End Set
        End Property

        Public Property Porcen_Dto_ProntoPago() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_Dto_ProntoPagoColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_Dto_ProntoPagoColumn) = value
            End Set
        End Property

        Public Property Importe_Dto_ProntoPago() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Importe_Dto_ProntoPagoColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Importe_Dto_ProntoPagoColumn) = value
            End Set
        End Property

        Public Property Porcen_Financiacion() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Porcen_FinanciacionColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Porcen_FinanciacionColumn) = value
            End Set
        End Property

        Public Property Importe_Financiacion() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Importe_FinanciacionColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Importe_FinanciacionColumn) = value
            End Set
        End Property

        Public Property Base_Dto_ProntoPago() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Base_Dto_ProntoPagoColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Base_Dto_ProntoPagoColumn) = value
            End Set
        End Property

        Public Property Base_Financiacion() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Base_FinanciacionColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Base_FinanciacionColumn) = value
            End Set
        End Property

        Public Property Nif_Cliente() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Nif_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Nif_ClienteColumn) = value
            End Set
        End Property

        Public Property Enviado_Comunicaciones() As Boolean
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Enviado_ComunicacionesColumn),Boolean)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Enviado_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Recibido_Comunicaciones() As Boolean
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Recibido_ComunicacionesColumn),Boolean)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Recibido_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Es_FraRectificada() As Boolean
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Es_FraRectificadaColumn),Boolean)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Es_FraRectificadaColumn) = value
            End Set
        End Property

        Public Property Fra_Rectidicada_Serie() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fra_Rectidicada_SerieColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fra_Rectidicada_SerieColumn) = value
            End Set
        End Property

        Public Property Fra_Rectificada_NumFactura() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_NumFacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_NumFacturaColumn) = value
            End Set
        End Property

        Public Property Fra_Rectificada_Fecha() As Date
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_FechaColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_FechaColumn) = value
            End Set
        End Property

        Public Property Fra_Rectificada_Importe() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_ImporteColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_ImporteColumn) = value
            End Set
        End Property

        Public Property Fra_Rectificada_Concepto1() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_Concepto1Column),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_Concepto1Column) = value
            End Set
        End Property

        Public Property Fra_Rectificada_Concepto2() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_Concepto2Column),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_Concepto2Column) = value
            End Set
        End Property

        Public Property Fra_Rectificada_Concepto3() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_Concepto3Column),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fra_Rectificada_Concepto3Column) = value
            End Set
        End Property

        Public Property Delegacion() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.DelegacionColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.DelegacionColumn) = value
            End Set
        End Property

        Public Property Nombre_Delegacion() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Nombre_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Nombre_DelegacionColumn) = value
            End Set
        End Property

        Public Property Direccion1_Delegacion() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Direccion1_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Direccion1_DelegacionColumn) = value
            End Set
        End Property

        Public Property Direccion2_Delegacion() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Direccion2_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Direccion2_DelegacionColumn) = value
            End Set
        End Property

        Public Property CP_Delegacion() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.CP_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.CP_DelegacionColumn) = value
            End Set
        End Property

        Public Property Poblacion_Delegacion() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Poblacion_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Poblacion_DelegacionColumn) = value
            End Set
        End Property

        Public Property Provincia_Delegacion() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Provincia_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Provincia_DelegacionColumn) = value
            End Set
        End Property

        Public Property EMail_Delegacion() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.EMail_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.EMail_DelegacionColumn) = value
            End Set
        End Property

        Public Property Telefono1() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Telefono1Column),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Telefono2Column),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Telefono2Column) = value
            End Set
        End Property

        Public Property TelefonoMovil() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.TelefonoMovilColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.TelefonoMovilColumn) = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.FaxColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.FaxColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.E_MailColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.E_MailColumn) = value
            End Set
        End Property

        Public Property Telefono1_Delegacion() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Telefono1_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Telefono1_DelegacionColumn) = value
            End Set
        End Property

        Public Property Telefono2_Delegacion() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Telefono2_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Telefono2_DelegacionColumn) = value
            End Set
        End Property

        Public Property TelefonoMovil_Delegacion() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.TelefonoMovil_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.TelefonoMovil_DelegacionColumn) = value
            End Set
        End Property

        Public Property Fax_Delegacion() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fax_DelegacionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fax_DelegacionColumn) = value
            End Set
        End Property

        Public Property Telefono1_Envio() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Telefono1_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Telefono1_EnvioColumn) = value
            End Set
        End Property

        Public Property Telefono2_Envio() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Telefono2_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Telefono2_EnvioColumn) = value
            End Set
        End Property

        Public Property TelefonoMovil_Envio() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.TelefonoMovil_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.TelefonoMovil_EnvioColumn) = value
            End Set
        End Property

        Public Property Fax_Envio() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fax_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fax_EnvioColumn) = value
            End Set
        End Property

        Public Property TipoDocumento_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.TipoDocumento_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.TipoDocumento_ClienteColumn) = value
            End Set
        End Property

        Public Property ControlFiscalIdentificativo() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.ControlFiscalIdentificativoColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.ControlFiscalIdentificativoColumn) = value
            End Set
        End Property

        Public Property ControlFiscalQR() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.ControlFiscalQRColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.ControlFiscalQRColumn) = value
            End Set
        End Property

        Public Property ControlFiscalIdentificativo1() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.ControlFiscalIdentificativo1Column),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.ControlFiscalIdentificativo1Column) = value
            End Set
        End Property

        Public Property ControlFiscalIdentificativo2() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.ControlFiscalIdentificativo2Column),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.ControlFiscalIdentificativo2Column) = value
            End Set
        End Property

        Public Property Num_Impresiones() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Num_ImpresionesColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Num_ImpresionesColumn) = value
            End Set
        End Property

        Public Property Enviado_WebLink() As Boolean
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Enviado_WebLinkColumn),Boolean)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Enviado_WebLinkColumn) = value
            End Set
        End Property

        Public Property CodigoPaisResidencia_Cliente() As Integer
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.CodigoPaisResidencia_ClienteColumn),Integer)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.CodigoPaisResidencia_ClienteColumn) = value
            End Set
        End Property

        Public Property VendedorNIF() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.VendedorNIFColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.VendedorNIFColumn) = value
            End Set
        End Property

        Public Property Fecha_Sistema() As Date
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fecha_SistemaColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fecha_SistemaColumn) = value
            End Set
        End Property

        Public Property Fecha_Operacion() As Date
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Fecha_OperacionColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Fecha_OperacionColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal_Largo() As String
            Get
                Return CType(Me(Me.tableFacturasVenta_Cabecera.Nombre_Fiscal_LargoColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVenta_Cabecera.Nombre_Fiscal_LargoColumn) = value
            End Set
        End Property
    End Class

    Public Class FacturasVenta_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FacturasVenta_CabeceraRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FacturasVenta_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FacturasVenta_CabeceraRow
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

    Partial Public Class FacturasVenta_VtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVenta_VtoRow)
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Factura As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnImporte As Global.System.Data.DataColumn
        Private columnRecibo As Global.System.Data.DataColumn
        Private columnMedio_De_Cobro As Global.System.Data.DataColumn
        Private columnDesc_MedioCobro As Global.System.Data.DataColumn
        Private columnNum_Remesa As Global.System.Data.DataColumn
        Private columnPagado As Global.System.Data.DataColumn
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        Private columnFecha_Pago As Global.System.Data.DataColumn
        Private columnDevolucion As Global.System.Data.DataColumn
        Private columnComentario_Devolucion As Global.System.Data.DataColumn
        Private columnCobro_Desde_Tpv As Global.System.Data.DataColumn
        Private columnForma_Pago As Global.System.Data.DataColumn
        Private columnDesc_Forma_Pago As Global.System.Data.DataColumn
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnRecibo_Impreso As Global.System.Data.DataColumn
        Private columnCuenta_Bancaria As Global.System.Data.DataColumn
        Private columnReferencia As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasVenta_Vto"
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

        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibo
            End Get
        End Property

        Public ReadOnly Property Medio_De_CobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedio_De_Cobro
            End Get
        End Property

        Public ReadOnly Property Desc_MedioCobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_MedioCobro
            End Get
        End Property

        Public ReadOnly Property Num_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Remesa
            End Get
        End Property

        Public ReadOnly Property PagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagado
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Fecha_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Pago
            End Get
        End Property

        Public ReadOnly Property DevolucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevolucion
            End Get
        End Property

        Public ReadOnly Property Comentario_DevolucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Devolucion
            End Get
        End Property

        Public ReadOnly Property Cobro_Desde_TpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCobro_Desde_Tpv
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property Desc_Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Forma_Pago
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Recibo_ImpresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibo_Impreso
            End Get
        End Property

        Public ReadOnly Property Cuenta_BancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Bancaria
            End Get
        End Property

        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasVenta_VtoRow
            Get
                Return CType(Me.Rows(index),FacturasVenta_VtoRow)
            End Get
        End Property

        Public Event FacturasVenta_VtoRowChanging As FacturasVenta_VtoRowChangeEventHandler

        Public Event FacturasVenta_VtoRowChanged As FacturasVenta_VtoRowChangeEventHandler

        Public Event FacturasVenta_VtoRowDeleting As FacturasVenta_VtoRowChangeEventHandler

        Public Event FacturasVenta_VtoRowDeleted As FacturasVenta_VtoRowChangeEventHandler

        Public Overloads Sub AddFacturasVenta_VtoRow(ByVal row As FacturasVenta_VtoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFacturasVenta_VtoRow( _
                    ByVal Serie As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Importe As Decimal,  _
                    ByVal Recibo As Boolean,  _
                    ByVal Medio_De_Cobro As Decimal,  _
                    ByVal Desc_MedioCobro As String,  _
                    ByVal Num_Remesa As Decimal,  _
                    ByVal Pagado As Boolean,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Fecha_Pago As Date,  _
                    ByVal Devolucion As Boolean,  _
                    ByVal Comentario_Devolucion As String,  _
                    ByVal Cobro_Desde_Tpv As Boolean,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Desc_Forma_Pago As String,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Recibo_Impreso As Boolean,  _
                    ByVal Cuenta_Bancaria As String,  _
                    ByVal Referencia As String) As FacturasVenta_VtoRow
            Dim rowFacturasVenta_VtoRow As FacturasVenta_VtoRow = CType(Me.NewRow,FacturasVenta_VtoRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Factura, Linea, Fecha, Importe, Recibo, Medio_De_Cobro, Desc_MedioCobro, Num_Remesa, Pagado, Codigo_Cliente, Fecha_Pago, Devolucion, Comentario_Devolucion, Cobro_Desde_Tpv, Forma_Pago, Desc_Forma_Pago, Terminal, Recibo_Impreso, Cuenta_Bancaria, Referencia}
            rowFacturasVenta_VtoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturasVenta_VtoRow)
            Return rowFacturasVenta_VtoRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasVenta_VtoDataTable = CType(MyBase.Clone,FacturasVenta_VtoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasVenta_VtoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnRecibo = MyBase.Columns("Recibo")
            Me.columnMedio_De_Cobro = MyBase.Columns("Medio_De_Cobro")
            Me.columnDesc_MedioCobro = MyBase.Columns("Desc_MedioCobro")
            Me.columnNum_Remesa = MyBase.Columns("Num_Remesa")
            Me.columnPagado = MyBase.Columns("Pagado")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnFecha_Pago = MyBase.Columns("Fecha_Pago")
            Me.columnDevolucion = MyBase.Columns("Devolucion")
            Me.columnComentario_Devolucion = MyBase.Columns("Comentario_Devolucion")
            Me.columnCobro_Desde_Tpv = MyBase.Columns("Cobro_Desde_Tpv")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnDesc_Forma_Pago = MyBase.Columns("Desc_Forma_Pago")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnRecibo_Impreso = MyBase.Columns("Recibo_Impreso")
            Me.columnCuenta_Bancaria = MyBase.Columns("Cuenta_Bancaria")
            Me.columnReferencia = MyBase.Columns("Referencia")
        End Sub

        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnRecibo = New Global.System.Data.DataColumn("Recibo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo)
            Me.columnMedio_De_Cobro = New Global.System.Data.DataColumn("Medio_De_Cobro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedio_De_Cobro)
            Me.columnDesc_MedioCobro = New Global.System.Data.DataColumn("Desc_MedioCobro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_MedioCobro)
            Me.columnNum_Remesa = New Global.System.Data.DataColumn("Num_Remesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Remesa)
            Me.columnPagado = New Global.System.Data.DataColumn("Pagado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagado)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnFecha_Pago = New Global.System.Data.DataColumn("Fecha_Pago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Pago)
            Me.columnDevolucion = New Global.System.Data.DataColumn("Devolucion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevolucion)
            Me.columnComentario_Devolucion = New Global.System.Data.DataColumn("Comentario_Devolucion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Devolucion)
            Me.columnCobro_Desde_Tpv = New Global.System.Data.DataColumn("Cobro_Desde_Tpv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCobro_Desde_Tpv)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnDesc_Forma_Pago = New Global.System.Data.DataColumn("Desc_Forma_Pago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Forma_Pago)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnRecibo_Impreso = New Global.System.Data.DataColumn("Recibo_Impreso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_Impreso)
            Me.columnCuenta_Bancaria = New Global.System.Data.DataColumn("Cuenta_Bancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_Bancaria)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Factura, Me.columnLinea}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnNum_Factura.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewFacturasVenta_VtoRow() As FacturasVenta_VtoRow
            Return CType(Me.NewRow,FacturasVenta_VtoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasVenta_VtoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasVenta_VtoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FacturasVenta_VtoRowChanged(Me, New FacturasVenta_VtoRowChangeEvent(CType(e.Row,FacturasVenta_VtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FacturasVenta_VtoRowChanging(Me, New FacturasVenta_VtoRowChangeEvent(CType(e.Row,FacturasVenta_VtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FacturasVenta_VtoRowDeleted(Me, New FacturasVenta_VtoRowChangeEvent(CType(e.Row,FacturasVenta_VtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FacturasVenta_VtoRowDeleting(Me, New FacturasVenta_VtoRowChangeEvent(CType(e.Row,FacturasVenta_VtoRow), e.Action))
        End Sub

        Public Sub RemoveFacturasVenta_VtoRow(ByVal row As FacturasVenta_VtoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FacturasVenta_VtoRow
        Inherits Global.System.Data.DataRow
        Private tableFacturasVenta_Vto As FacturasVenta_VtoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasVenta_Vto = CType(Me.Table,FacturasVenta_VtoDataTable)
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Num_FacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Factura' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.LineaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.FechaColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.ImporteColumn) = value
            End Set
        End Property

        Public Property Recibo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.ReciboColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibo' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.ReciboColumn) = value
            End Set
        End Property

        Public Property Medio_De_Cobro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Medio_De_CobroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medio_De_Cobro' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Medio_De_CobroColumn) = value
            End Set
        End Property

        Public Property Desc_MedioCobro() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Desc_MedioCobroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_MedioCobro' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Desc_MedioCobroColumn) = value
            End Set
        End Property

        Public Property Num_Remesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Num_RemesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Remesa' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Num_RemesaColumn) = value
            End Set
        End Property

        Public Property Pagado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.PagadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pagado' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.PagadoColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Fecha_Pago() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Fecha_PagoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Pago' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Fecha_PagoColumn) = value
            End Set
        End Property

        Public Property Devolucion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.DevolucionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Devolucion' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.DevolucionColumn) = value
            End Set
        End Property

        Public Property Comentario_Devolucion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Comentario_DevolucionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Devolucion' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Comentario_DevolucionColumn) = value
            End Set
        End Property

        Public Property Cobro_Desde_Tpv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Cobro_Desde_TpvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cobro_Desde_Tpv' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Cobro_Desde_TpvColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Desc_Forma_Pago() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Desc_Forma_PagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Forma_Pago' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Desc_Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.TerminalColumn) = value
            End Set
        End Property

        Public Property Recibo_Impreso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Recibo_ImpresoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibo_Impreso' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Recibo_ImpresoColumn) = value
            End Set
        End Property

        Public Property Cuenta_Bancaria() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.Cuenta_BancariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Bancaria' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.Cuenta_BancariaColumn) = value
            End Set
        End Property

        Public Property Referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVenta_Vto.ReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referencia' in table 'FacturasVenta_Vto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVenta_Vto.ReferenciaColumn) = value
            End Set
        End Property

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableFacturasVenta_Vto.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Num_FacturaColumn)
        End Function

        Public Sub SetNum_FacturaNull()
            Me(Me.tableFacturasVenta_Vto.Num_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableFacturasVenta_Vto.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableFacturasVenta_Vto.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.ImporteColumn)
        End Function

        Public Sub SetImporteNull()
            Me(Me.tableFacturasVenta_Vto.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReciboNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.ReciboColumn)
        End Function

        Public Sub SetReciboNull()
            Me(Me.tableFacturasVenta_Vto.ReciboColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedio_De_CobroNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Medio_De_CobroColumn)
        End Function

        Public Sub SetMedio_De_CobroNull()
            Me(Me.tableFacturasVenta_Vto.Medio_De_CobroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc_MedioCobroNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Desc_MedioCobroColumn)
        End Function

        Public Sub SetDesc_MedioCobroNull()
            Me(Me.tableFacturasVenta_Vto.Desc_MedioCobroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_RemesaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Num_RemesaColumn)
        End Function

        Public Sub SetNum_RemesaNull()
            Me(Me.tableFacturasVenta_Vto.Num_RemesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPagadoNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.PagadoColumn)
        End Function

        Public Sub SetPagadoNull()
            Me(Me.tableFacturasVenta_Vto.PagadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableFacturasVenta_Vto.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_PagoNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Fecha_PagoColumn)
        End Function

        Public Sub SetFecha_PagoNull()
            Me(Me.tableFacturasVenta_Vto.Fecha_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDevolucionNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.DevolucionColumn)
        End Function

        Public Sub SetDevolucionNull()
            Me(Me.tableFacturasVenta_Vto.DevolucionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComentario_DevolucionNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Comentario_DevolucionColumn)
        End Function

        Public Sub SetComentario_DevolucionNull()
            Me(Me.tableFacturasVenta_Vto.Comentario_DevolucionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCobro_Desde_TpvNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Cobro_Desde_TpvColumn)
        End Function

        Public Sub SetCobro_Desde_TpvNull()
            Me(Me.tableFacturasVenta_Vto.Cobro_Desde_TpvColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableFacturasVenta_Vto.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc_Forma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Desc_Forma_PagoColumn)
        End Function

        Public Sub SetDesc_Forma_PagoNull()
            Me(Me.tableFacturasVenta_Vto.Desc_Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableFacturasVenta_Vto.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRecibo_ImpresoNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Recibo_ImpresoColumn)
        End Function

        Public Sub SetRecibo_ImpresoNull()
            Me(Me.tableFacturasVenta_Vto.Recibo_ImpresoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_BancariaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.Cuenta_BancariaColumn)
        End Function

        Public Sub SetCuenta_BancariaNull()
            Me(Me.tableFacturasVenta_Vto.Cuenta_BancariaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReferenciaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVenta_Vto.ReferenciaColumn)
        End Function

        Public Sub SetReferenciaNull()
            Me(Me.tableFacturasVenta_Vto.ReferenciaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class FacturasVenta_VtoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FacturasVenta_VtoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FacturasVenta_VtoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FacturasVenta_VtoRow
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

    Partial Public Class FacturasVentaLineasDetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVentaLineasDetalleRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasVentaLineasDetalle"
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

        Public ReadOnly Property Serie_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Factura
            End Get
        End Property

        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property Nombre_AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Almacen
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property Num_LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Lote
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Dto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1
            End Get
        End Property

        Public ReadOnly Property Dto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto2
            End Get
        End Property

        Public ReadOnly Property Punto_VerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunto_Verde
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property Porcen_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva
            End Get
        End Property

        Public ReadOnly Property Nombre_RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Representante
            End Get
        End Property

        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property

        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property

        Public ReadOnly Property Porcen_RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Recargo
            End Get
        End Property

        Public ReadOnly Property Importe_Punto_VerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Punto_Verde
            End Get
        End Property

        Public ReadOnly Property Porcen_Punto_VerdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Punto_Verde
            End Get
        End Property

        Public ReadOnly Property Observaciones_FacturColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones_Factur
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasVentaLineasDetalleRow
            Get
                Return CType(Me.Rows(index),FacturasVentaLineasDetalleRow)
            End Get
        End Property

        Public Event FacturasVentaLineasDetalleRowChanging As FacturasVentaLineasDetalleRowChangeEventHandler

        Public Event FacturasVentaLineasDetalleRowChanged As FacturasVentaLineasDetalleRowChangeEventHandler
    End Class

    Partial Public Class FacturasVentaLineasDetalleRow
        Inherits Global.System.Data.DataRow
        Private tableFacturasVentaLineasDetalle As FacturasVentaLineasDetalleDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasVentaLineasDetalle = CType(Me.Table,FacturasVentaLineasDetalleDataTable)
        End Sub

        Public Property Serie_Factura() As String
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Serie_FacturaColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Serie_FacturaColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Num_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Date
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Fecha_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.SerieColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Albaran() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Num_AlbaranColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.LineaColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.AlmacenColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.AlmacenColumn) = value
            End Set
        End Property

        Public Property Nombre_Almacen() As String
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Nombre_AlmacenColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Nombre_AlmacenColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.UnidadesColumn) = value
            End Set
        End Property

        Public Property Num_Lote() As String
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Num_LoteColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Num_LoteColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.PrecioColumn) = value
            End Set
        End Property

        Public Property Dto1() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Dto1Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Dto1Column) = value
            End Set
        End Property

        Public Property Dto2() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Dto2Column),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Dto2Column) = value
            End Set
        End Property

        Public Property Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Punto_VerdeColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.TotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.TotalColumn) = value
            End Set
        End Property

        Public Property Porcen_Iva() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Porcen_IvaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Porcen_IvaColumn) = value
            End Set
        End Property

        Public Property Nombre_Representante() As String
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Nombre_RepresentanteColumn),String)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Nombre_RepresentanteColumn) = value
            End Set
        End Property

        Public Property Representante() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.RepresentanteColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.RepresentanteColumn) = value
            End Set
        End Property

        Public Property Iva() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.IvaColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.IvaColumn) = value
            End Set
        End Property

        Public Property Porcen_Recargo() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Porcen_RecargoColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Porcen_RecargoColumn) = value
            End Set
        End Property

        Public Property Importe_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Importe_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Importe_Punto_VerdeColumn) = value
            End Set
        End Property

        Public Property Porcen_Punto_Verde() As Decimal
            Get
                Return CType(Me(Me.tableFacturasVentaLineasDetalle.Porcen_Punto_VerdeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Porcen_Punto_VerdeColumn) = value
            End Set
        End Property

        Public Property Observaciones_Factur() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaLineasDetalle.Observaciones_FacturColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones_Factur' in table 'FacturasVentaLineasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaLineasDetalle.Observaciones_FacturColumn) = value
            End Set
        End Property

        Public Function IsObservaciones_FacturNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaLineasDetalle.Observaciones_FacturColumn)
        End Function

        Public Sub SetObservaciones_FacturNull()
            Me(Me.tableFacturasVentaLineasDetalle.Observaciones_FacturColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class FacturasVentaLineasDetalleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FacturasVentaLineasDetalleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FacturasVentaLineasDetalleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FacturasVentaLineasDetalleRow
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

    Partial Public Class FacturasVentaImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVentaImpresionAuxRow)

        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasVentaImpresionAuxRow
            Get
                Return CType(Me.Rows(index),FacturasVentaImpresionAuxRow)
            End Get
        End Property

        Public Event FacturasVentaImpresionAuxRowChanging As FacturasVentaImpresionAuxRowChangeEventHandler

        Public Event FacturasVentaImpresionAuxRowChanged As FacturasVentaImpresionAuxRowChangeEventHandler

        Public Event FacturasVentaImpresionAuxRowDeleting As FacturasVentaImpresionAuxRowChangeEventHandler

        Public Event FacturasVentaImpresionAuxRowDeleted As FacturasVentaImpresionAuxRowChangeEventHandler

        Public Overloads Sub AddFacturasVentaImpresionAuxRow(ByVal row As FacturasVentaImpresionAuxRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFacturasVentaImpresionAuxRow( _
                    ByVal Serie As Object,  _
                    ByVal Num_Factura As Object,  _
                    ByVal Fecha_Factura As Object,  _
                    ByVal Codigo_Cliente As Object,  _
                    ByVal FP_Descripcion As Object,  _
                    ByVal Tipo_Remesa_Descripcion As Object,  _
                    ByVal Cliente_CCC_Mascara As Object,  _
                    ByVal Cliente_CCC As Object,  _
                    ByVal Cliente_PrefijoIBAN As Object,  _
                    ByVal Comentario_Repeticion_FacturasVenta As Object,  _
                    ByVal Cliente_Pais As Object,  _
                    ByVal Cliente_FechaNacimiento As Object) As FacturasVentaImpresionAuxRow
            Dim rowFacturasVentaImpresionAuxRow As FacturasVentaImpresionAuxRow = CType(Me.NewRow,FacturasVentaImpresionAuxRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Factura, Fecha_Factura, Codigo_Cliente, FP_Descripcion, Tipo_Remesa_Descripcion, Cliente_CCC_Mascara, Cliente_CCC, Cliente_PrefijoIBAN, Comentario_Repeticion_FacturasVenta, Cliente_Pais, Cliente_FechaNacimiento}
            rowFacturasVentaImpresionAuxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFacturasVentaImpresionAuxRow)
            Return rowFacturasVentaImpresionAuxRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasVentaImpresionAuxDataTable = CType(MyBase.Clone,FacturasVentaImpresionAuxDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasVentaImpresionAuxDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnFP_Descripcion = MyBase.Columns("FP_Descripcion")
            Me.columnTipo_Remesa_Descripcion = MyBase.Columns("Tipo_Remesa_Descripcion")
            Me.columnCliente_CCC_Mascara = MyBase.Columns("Cliente_CCC_Mascara")
            Me.columnCliente_CCC = MyBase.Columns("Cliente_CCC")
            Me.columnCliente_PrefijoIBAN = MyBase.Columns("Cliente_PrefijoIBAN")
            Me.columnComentario_Repeticion_FacturasVenta = MyBase.Columns("Comentario_Repeticion_FacturasVenta")
            Me.columnCliente_Pais = MyBase.Columns("Cliente_Pais")
            Me.columnCliente_FechaNacimiento = MyBase.Columns("Cliente_FechaNacimiento")
        End Sub

        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnFP_Descripcion = New Global.System.Data.DataColumn("FP_Descripcion", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFP_Descripcion)
            Me.columnTipo_Remesa_Descripcion = New Global.System.Data.DataColumn("Tipo_Remesa_Descripcion", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Remesa_Descripcion)
            Me.columnCliente_CCC_Mascara = New Global.System.Data.DataColumn("Cliente_CCC_Mascara", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_CCC_Mascara)
            Me.columnCliente_CCC = New Global.System.Data.DataColumn("Cliente_CCC", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_CCC)
            Me.columnCliente_PrefijoIBAN = New Global.System.Data.DataColumn("Cliente_PrefijoIBAN", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_PrefijoIBAN)
            Me.columnComentario_Repeticion_FacturasVenta = New Global.System.Data.DataColumn("Comentario_Repeticion_FacturasVenta", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Repeticion_FacturasVenta)
            Me.columnCliente_Pais = New Global.System.Data.DataColumn("Cliente_Pais", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Pais)
            Me.columnCliente_FechaNacimiento = New Global.System.Data.DataColumn("Cliente_FechaNacimiento", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_FechaNacimiento)
        End Sub

        Public Function NewFacturasVentaImpresionAuxRow() As FacturasVentaImpresionAuxRow
            Return CType(Me.NewRow,FacturasVentaImpresionAuxRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasVentaImpresionAuxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasVentaImpresionAuxRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FacturasVentaImpresionAuxRowChanged(Me, New FacturasVentaImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FacturasVentaImpresionAuxRowChanging(Me, New FacturasVentaImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FacturasVentaImpresionAuxRowDeleted(Me, New FacturasVentaImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FacturasVentaImpresionAuxRowDeleting(Me, New FacturasVentaImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaImpresionAuxRow), e.Action))
        End Sub

        Public Sub RemoveFacturasVentaImpresionAuxRow(ByVal row As FacturasVentaImpresionAuxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FacturasVentaImpresionAuxRow
        Inherits Global.System.Data.DataRow
        Private tableFacturasVentaImpresionAux As FacturasVentaImpresionAuxDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasVentaImpresionAux = CType(Me.Table,FacturasVentaImpresionAuxDataTable)
        End Sub

        Public Property Serie() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.SerieColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.Num_FacturaColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Factura' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.Fecha_FacturaColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Factura' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.Codigo_ClienteColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property FP_Descripcion() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.FP_DescripcionColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FP_Descripcion' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.FP_DescripcionColumn) = value
            End Set
        End Property

        Public Property Tipo_Remesa_Descripcion() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.Tipo_Remesa_DescripcionColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Remesa_Descripcion' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.Tipo_Remesa_DescripcionColumn) = value
            End Set
        End Property

        Public Property Cliente_CCC_Mascara() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.Cliente_CCC_MascaraColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_CCC_Mascara' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.Cliente_CCC_MascaraColumn) = value
            End Set
        End Property

        Public Property Cliente_CCC() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.Cliente_CCCColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_CCC' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.Cliente_CCCColumn) = value
            End Set
        End Property

        Public Property Cliente_PrefijoIBAN() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.Cliente_PrefijoIBANColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_PrefijoIBAN' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.Cliente_PrefijoIBANColumn) = value
            End Set
        End Property

        Public Property Comentario_Repeticion_FacturasVenta() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.Comentario_Repeticion_FacturasVentaColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Repeticion_FacturasVenta' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.Comentario_Repeticion_FacturasVentaColumn) = value
            End Set
        End Property

        Public Property Cliente_Pais() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.Cliente_PaisColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_Pais' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.Cliente_PaisColumn) = value
            End Set
        End Property

        Public Property Cliente_FechaNacimiento() As Object
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaImpresionAux.Cliente_FechaNacimientoColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_FechaNacimiento' in table 'FacturasVentaImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaImpresionAux.Cliente_FechaNacimientoColumn) = value
            End Set
        End Property

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableFacturasVentaImpresionAux.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.Num_FacturaColumn)
        End Function

        Public Sub SetNum_FacturaNull()
            Me(Me.tableFacturasVentaImpresionAux.Num_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.Fecha_FacturaColumn)
        End Function

        Public Sub SetFecha_FacturaNull()
            Me(Me.tableFacturasVentaImpresionAux.Fecha_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableFacturasVentaImpresionAux.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFP_DescripcionNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.FP_DescripcionColumn)
        End Function

        Public Sub SetFP_DescripcionNull()
            Me(Me.tableFacturasVentaImpresionAux.FP_DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_Remesa_DescripcionNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.Tipo_Remesa_DescripcionColumn)
        End Function

        Public Sub SetTipo_Remesa_DescripcionNull()
            Me(Me.tableFacturasVentaImpresionAux.Tipo_Remesa_DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCliente_CCC_MascaraNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.Cliente_CCC_MascaraColumn)
        End Function

        Public Sub SetCliente_CCC_MascaraNull()
            Me(Me.tableFacturasVentaImpresionAux.Cliente_CCC_MascaraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCliente_CCCNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.Cliente_CCCColumn)
        End Function

        Public Sub SetCliente_CCCNull()
            Me(Me.tableFacturasVentaImpresionAux.Cliente_CCCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCliente_PrefijoIBANNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.Cliente_PrefijoIBANColumn)
        End Function

        Public Sub SetCliente_PrefijoIBANNull()
            Me(Me.tableFacturasVentaImpresionAux.Cliente_PrefijoIBANColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComentario_Repeticion_FacturasVentaNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.Comentario_Repeticion_FacturasVentaColumn)
        End Function

        Public Sub SetComentario_Repeticion_FacturasVentaNull()
            Me(Me.tableFacturasVentaImpresionAux.Comentario_Repeticion_FacturasVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCliente_PaisNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.Cliente_PaisColumn)
        End Function

        Public Sub SetCliente_PaisNull()
            Me(Me.tableFacturasVentaImpresionAux.Cliente_PaisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCliente_FechaNacimientoNull() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaImpresionAux.Cliente_FechaNacimientoColumn)
        End Function

        Public Sub SetCliente_FechaNacimientoNull()
            Me(Me.tableFacturasVentaImpresionAux.Cliente_FechaNacimientoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class FacturasVentaImpresionAuxRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FacturasVentaImpresionAuxRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FacturasVentaImpresionAuxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FacturasVentaImpresionAuxRow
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

    Partial Public Class VistaRemesasDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaRemesasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaRemesas"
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

        Public ReadOnly Property Tipo_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Remesa
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property Medio_De_CobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedio_De_Cobro
            End Get
        End Property

        Public ReadOnly Property Desc_MedioCobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_MedioCobro
            End Get
        End Property

        Public ReadOnly Property Num_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Remesa
            End Get
        End Property

        Public ReadOnly Property PagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagado
            End Get
        End Property
    End Class

    Partial Public Class VistaRemesasRow
        Inherits Global.System.Data.DataRow
        Private tableVistaRemesas As VistaRemesasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaRemesas = CType(Me.Table,VistaRemesasDataTable)
        End Sub

        Public Property Tipo_Remesa() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesas.Tipo_RemesaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesas.Tipo_RemesaColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableVistaRemesas.SerieColumn),String)
            End Get
            Set
                Me(Me.tableVistaRemesas.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesas.Num_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesas.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesas.LineaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableVistaRemesas.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableVistaRemesas.FechaColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesas.ImporteColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesas.ImporteColumn) = value
            End Set
        End Property

        Public Property Medio_De_Cobro() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesas.Medio_De_CobroColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesas.Medio_De_CobroColumn) = value
            End Set
        End Property

        Public Property Desc_MedioCobro() As String
            Get
                Return CType(Me(Me.tableVistaRemesas.Desc_MedioCobroColumn),String)
            End Get
            Set
                Me(Me.tableVistaRemesas.Desc_MedioCobroColumn) = value
            End Set
        End Property

        Public Property Num_Remesa() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesas.Num_RemesaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesas.Num_RemesaColumn) = value
            End Set
        End Property

        Public Property Pagado() As Boolean
            Get
                Return CType(Me(Me.tableVistaRemesas.PagadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaRemesas.PagadoColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesas.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesas.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal() As String
            Get
                Return CType(Me(Me.tableVistaRemesas.Nombre_FiscalColumn),String)
            End Get
            Set
                Me(Me.tableVistaRemesas.Nombre_FiscalColumn) = value
            End Set
        End Property

        Public Property Inicio_Cta_IBAN() As String
            Get
                Return CType(Me(Me.tableVistaRemesas.Inicio_Cta_IBANColumn),String)
            End Get
            Set
                Me(Me.tableVistaRemesas.Inicio_Cta_IBANColumn) = value
            End Set
        End Property

        Public Property Cuenta_Corriente() As String
            Get
                Return CType(Me(Me.tableVistaRemesas.Cuenta_CorrienteColumn),String)
            End Get
            Set
                Me(Me.tableVistaRemesas.Cuenta_CorrienteColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As String
            Get
                Return CType(Me(Me.tableVistaRemesas.Poblacion_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableVistaRemesas.Poblacion_ClienteColumn) = value
            End Set
        End Property

        Public Property CP_Cliente() As String
            Get
                Return CType(Me(Me.tableVistaRemesas.CP_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableVistaRemesas.CP_ClienteColumn) = value
            End Set
        End Property

        Public Property Direccion1_Cliente() As String
            Get
                Return CType(Me(Me.tableVistaRemesas.Direccion1_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableVistaRemesas.Direccion1_ClienteColumn) = value
            End Set
        End Property

        Public Property Recibo() As Boolean
            Get
                Return CType(Me(Me.tableVistaRemesas.ReciboColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaRemesas.ReciboColumn) = value
            End Set
        End Property

        Public Property Fecha_Pago() As Date
            Get
                Return CType(Me(Me.tableVistaRemesas.Fecha_PagoColumn),Date)
            End Get
            Set
                Me(Me.tableVistaRemesas.Fecha_PagoColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Date
            Get
                Return CType(Me(Me.tableVistaRemesas.Fecha_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableVistaRemesas.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Seleccion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesas.SeleccionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seleccion' in table 'VistaRemesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesas.SeleccionColumn) = value
            End Set
        End Property

        Public Property Recibo_Impreso() As Boolean
            Get
                Return CType(Me(Me.tableVistaRemesas.Recibo_ImpresoColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaRemesas.Recibo_ImpresoColumn) = value
            End Set
        End Property

        Public Property Referencia() As String
            Get
                Return CType(Me(Me.tableVistaRemesas.ReferenciaColumn),String)
            End Get
            Set
                Me(Me.tableVistaRemesas.ReferenciaColumn) = value
            End Set
        End Property

        Public Function IsSeleccionNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesas.SeleccionColumn)
        End Function

        Public Sub SetSeleccionNull()
            Me(Me.tableVistaRemesas.SeleccionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class VistaRemesasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VistaRemesasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As VistaRemesasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As VistaRemesasRow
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

    Partial Public Class VistaLineasFacturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaLineasFacturaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaLineasFactura"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaLineasFacturaRow
            Get
                Return CType(Me.Rows(index),VistaLineasFacturaRow)
            End Get
        End Property

        Public Event VistaLineasFacturaRowChanging As VistaLineasFacturaRowChangeEventHandler

        Public Event VistaLineasFacturaRowChanged As VistaLineasFacturaRowChangeEventHandler

        Public Event VistaLineasFacturaRowDeleting As VistaLineasFacturaRowChangeEventHandler

        Public Event VistaLineasFacturaRowDeleted As VistaLineasFacturaRowChangeEventHandler

        Public Overloads Sub AddVistaLineasFacturaRow(ByVal row As VistaLineasFacturaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaLineasFacturaDataTable = CType(MyBase.Clone,VistaLineasFacturaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaLineasFacturaDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
            ' The lines of an invoiced delivery note, as the invoice screens show them.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Public Function NewVistaLineasFacturaRow() As VistaLineasFacturaRow
            Return CType(Me.NewRow,VistaLineasFacturaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaLineasFacturaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaLineasFacturaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaLineasFacturaRowChanged(Me, New VistaLineasFacturaRowChangeEvent(CType(e.Row,VistaLineasFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaLineasFacturaRowChanging(Me, New VistaLineasFacturaRowChangeEvent(CType(e.Row,VistaLineasFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaLineasFacturaRowDeleted(Me, New VistaLineasFacturaRowChangeEvent(CType(e.Row,VistaLineasFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaLineasFacturaRowDeleting(Me, New VistaLineasFacturaRowChangeEvent(CType(e.Row,VistaLineasFacturaRow), e.Action))
        End Sub

        Public Sub RemoveVistaLineasFacturaRow(ByVal row As VistaLineasFacturaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaLineasFacturaRow
        Inherits Global.System.Data.DataRow
        Private tableVistaLineasFactura As VistaLineasFacturaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaLineasFactura = CType(Me.Table,VistaLineasFacturaDataTable)
        End Sub
    End Class

    Public Class VistaLineasFacturaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VistaLineasFacturaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As VistaLineasFacturaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As VistaLineasFacturaRow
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

    Partial Public Class VistaSubLineasFacturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaSubLineasFacturaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaSubLineasFactura"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaSubLineasFacturaRow
            Get
                Return CType(Me.Rows(index),VistaSubLineasFacturaRow)
            End Get
        End Property

        Public Event VistaSubLineasFacturaRowChanging As VistaSubLineasFacturaRowChangeEventHandler

        Public Event VistaSubLineasFacturaRowChanged As VistaSubLineasFacturaRowChangeEventHandler

        Public Event VistaSubLineasFacturaRowDeleting As VistaSubLineasFacturaRowChangeEventHandler

        Public Event VistaSubLineasFacturaRowDeleted As VistaSubLineasFacturaRowChangeEventHandler

        Public Overloads Sub AddVistaSubLineasFacturaRow(ByVal row As VistaSubLineasFacturaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaSubLineasFacturaDataTable = CType(MyBase.Clone,VistaSubLineasFacturaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaSubLineasFacturaDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
            ' The serial numbers of those lines.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("N_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Public Function NewVistaSubLineasFacturaRow() As VistaSubLineasFacturaRow
            Return CType(Me.NewRow,VistaSubLineasFacturaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaSubLineasFacturaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaSubLineasFacturaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaSubLineasFacturaRowChanged(Me, New VistaSubLineasFacturaRowChangeEvent(CType(e.Row,VistaSubLineasFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaSubLineasFacturaRowChanging(Me, New VistaSubLineasFacturaRowChangeEvent(CType(e.Row,VistaSubLineasFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaSubLineasFacturaRowDeleted(Me, New VistaSubLineasFacturaRowChangeEvent(CType(e.Row,VistaSubLineasFacturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaSubLineasFacturaRowDeleting(Me, New VistaSubLineasFacturaRowChangeEvent(CType(e.Row,VistaSubLineasFacturaRow), e.Action))
        End Sub

        Public Sub RemoveVistaSubLineasFacturaRow(ByVal row As VistaSubLineasFacturaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaSubLineasFacturaRow
        Inherits Global.System.Data.DataRow
        Private tableVistaSubLineasFactura As VistaSubLineasFacturaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaSubLineasFactura = CType(Me.Table,VistaSubLineasFacturaDataTable)
        End Sub
    End Class

    Public Class VistaSubLineasFacturaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VistaSubLineasFacturaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As VistaSubLineasFacturaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As VistaSubLineasFacturaRow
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

    Partial Public Class VistaSeleccionManualVtoDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaSeleccionManualVtoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaSeleccionManualVto"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaSeleccionManualVtoRow
            Get
                Return CType(Me.Rows(index),VistaSeleccionManualVtoRow)
            End Get
        End Property

        Public Event VistaSeleccionManualVtoRowChanging As VistaSeleccionManualVtoRowChangeEventHandler

        Public Event VistaSeleccionManualVtoRowChanged As VistaSeleccionManualVtoRowChangeEventHandler

        Public Event VistaSeleccionManualVtoRowDeleting As VistaSeleccionManualVtoRowChangeEventHandler

        Public Event VistaSeleccionManualVtoRowDeleted As VistaSeleccionManualVtoRowChangeEventHandler

        Public Overloads Sub AddVistaSeleccionManualVtoRow(ByVal row As VistaSeleccionManualVtoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaSeleccionManualVtoDataTable = CType(MyBase.Clone,VistaSeleccionManualVtoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaSeleccionManualVtoDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewVistaSeleccionManualVtoRow() As VistaSeleccionManualVtoRow
            Return CType(Me.NewRow,VistaSeleccionManualVtoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaSeleccionManualVtoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaSeleccionManualVtoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaSeleccionManualVtoRowChanged(Me, New VistaSeleccionManualVtoRowChangeEvent(CType(e.Row,VistaSeleccionManualVtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaSeleccionManualVtoRowChanging(Me, New VistaSeleccionManualVtoRowChangeEvent(CType(e.Row,VistaSeleccionManualVtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaSeleccionManualVtoRowDeleted(Me, New VistaSeleccionManualVtoRowChangeEvent(CType(e.Row,VistaSeleccionManualVtoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaSeleccionManualVtoRowDeleting(Me, New VistaSeleccionManualVtoRowChangeEvent(CType(e.Row,VistaSeleccionManualVtoRow), e.Action))
        End Sub

        Public Sub RemoveVistaSeleccionManualVtoRow(ByVal row As VistaSeleccionManualVtoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaSeleccionManualVtoRow
        Inherits Global.System.Data.DataRow
        Private tableVistaSeleccionManualVto As VistaSeleccionManualVtoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaSeleccionManualVto = CType(Me.Table,VistaSeleccionManualVtoDataTable)
        End Sub
    End Class

    Public Class VistaSeleccionManualVtoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VistaSeleccionManualVtoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As VistaSeleccionManualVtoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As VistaSeleccionManualVtoRow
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

    Partial Public Class VistaRemesasSEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaRemesasSEPARow)
        Private columnFecha_Factura As Global.System.Data.DataColumn
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        Private columnTipo_Remesa As Global.System.Data.DataColumn
        Private columnSerie As Global.System.Data.DataColumn
        Private columnNum_Factura As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnImporte As Global.System.Data.DataColumn
        Private columnRecibo As Global.System.Data.DataColumn
        Private columnMedio_De_Cobro As Global.System.Data.DataColumn
        Private columnDesc_MedioCobro As Global.System.Data.DataColumn
        Private columnNum_Remesa As Global.System.Data.DataColumn
        Private columnPagado As Global.System.Data.DataColumn
        Private columnFecha_Pago As Global.System.Data.DataColumn
        Private columnRecibo_Impreso As Global.System.Data.DataColumn
        Private columnNombre_Fiscal As Global.System.Data.DataColumn
        Private columnDireccion As Global.System.Data.DataColumn
        Private columnCodigo_Postal As Global.System.Data.DataColumn
        Private columnPoblacion As Global.System.Data.DataColumn
        Private columnNif As Global.System.Data.DataColumn
        Private columnCuenta_Corriente As Global.System.Data.DataColumn
        Private columnInicio_Cta_IBAN As Global.System.Data.DataColumn
        Private columnNombre_Banco As Global.System.Data.DataColumn
        Private columnSEPA_BIC As Global.System.Data.DataColumn
        Private columnSEPA_Estado_Recibos As Global.System.Data.DataColumn
        Private columnSEPA_IBAM_Anterior As Global.System.Data.DataColumn
        Private columnSEPA_Cta_Corriente_Anterior As Global.System.Data.DataColumn
        Private columnSEPA_Notificar_Cambio_Cuenta As Global.System.Data.DataColumn
        Private columnSEPA_Notificar_cambio_Banco As Global.System.Data.DataColumn
        Private columnSEPA_Codigo_Mandato As Global.System.Data.DataColumn
        Private columnSEPA_Fecha_Mandato As Global.System.Data.DataColumn
        Private columnSEPA_Comunicar_Ref_Mandato As Global.System.Data.DataColumn
        Private columnSEPA_Codigo_Pais As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaRemesasSEPA"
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

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Tipo_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Remesa
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibo
            End Get
        End Property

        Public ReadOnly Property Medio_De_CobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedio_De_Cobro
            End Get
        End Property

        Public ReadOnly Property Desc_MedioCobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_MedioCobro
            End Get
        End Property

        Public ReadOnly Property Num_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Remesa
            End Get
        End Property

        Public ReadOnly Property PagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagado
            End Get
        End Property

        Public ReadOnly Property Fecha_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Pago
            End Get
        End Property

        Public ReadOnly Property Recibo_ImpresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibo_Impreso
            End Get
        End Property

        Public ReadOnly Property Nombre_FiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        Public ReadOnly Property Cuenta_CorrienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Corriente
            End Get
        End Property

        Public ReadOnly Property Inicio_Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInicio_Cta_IBAN
            End Get
        End Property

        Public ReadOnly Property Nombre_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Banco
            End Get
        End Property

        Public ReadOnly Property SEPA_BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_BIC
            End Get
        End Property

        Public ReadOnly Property SEPA_Estado_RecibosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Estado_Recibos
            End Get
        End Property

        Public ReadOnly Property SEPA_IBAM_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_IBAM_Anterior
            End Get
        End Property

        Public ReadOnly Property SEPA_Cta_Corriente_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Cta_Corriente_Anterior
            End Get
        End Property

        Public ReadOnly Property SEPA_Notificar_Cambio_CuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Notificar_Cambio_Cuenta
            End Get
        End Property

        Public ReadOnly Property SEPA_Notificar_cambio_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Notificar_cambio_Banco
            End Get
        End Property

        Public ReadOnly Property SEPA_Codigo_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Codigo_Mandato
            End Get
        End Property

        Public ReadOnly Property SEPA_Fecha_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Fecha_Mandato
            End Get
        End Property

        Public ReadOnly Property SEPA_Comunicar_Ref_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Comunicar_Ref_Mandato
            End Get
        End Property

        Public ReadOnly Property SEPA_Codigo_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Codigo_Pais
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaRemesasSEPARow
            Get
                Return CType(Me.Rows(index),VistaRemesasSEPARow)
            End Get
        End Property

        Public Event VistaRemesasSEPARowChanging As VistaRemesasSEPARowChangeEventHandler

        Public Event VistaRemesasSEPARowChanged As VistaRemesasSEPARowChangeEventHandler

        Public Event VistaRemesasSEPARowDeleting As VistaRemesasSEPARowChangeEventHandler

        Public Event VistaRemesasSEPARowDeleted As VistaRemesasSEPARowChangeEventHandler

        Public Overloads Sub AddVistaRemesasSEPARow(ByVal row As VistaRemesasSEPARow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddVistaRemesasSEPARow( _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Tipo_Remesa As Decimal,  _
                    ByVal Serie As String,  _
                    ByVal Num_Factura As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Importe As Decimal,  _
                    ByVal Recibo As Boolean,  _
                    ByVal Medio_De_Cobro As Decimal,  _
                    ByVal Desc_MedioCobro As String,  _
                    ByVal Num_Remesa As Decimal,  _
                    ByVal Pagado As Boolean,  _
                    ByVal Fecha_Pago As Date,  _
                    ByVal Recibo_Impreso As Boolean,  _
                    ByVal Nombre_Fiscal As String,  _
                    ByVal Direccion As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Nif As String,  _
                    ByVal Cuenta_Corriente As String,  _
                    ByVal Inicio_Cta_IBAN As String,  _
                    ByVal Nombre_Banco As String,  _
                    ByVal SEPA_BIC As String,  _
                    ByVal SEPA_Estado_Recibos As Decimal,  _
                    ByVal SEPA_IBAM_Anterior As String,  _
                    ByVal SEPA_Cta_Corriente_Anterior As String,  _
                    ByVal SEPA_Notificar_Cambio_Cuenta As Boolean,  _
                    ByVal SEPA_Notificar_cambio_Banco As Boolean,  _
                    ByVal SEPA_Codigo_Mandato As String,  _
                    ByVal SEPA_Fecha_Mandato As Date,  _
                    ByVal SEPA_Comunicar_Ref_Mandato As Boolean,  _
                    ByVal SEPA_Codigo_Pais As String) As VistaRemesasSEPARow
            Dim rowVistaRemesasSEPARow As VistaRemesasSEPARow = CType(Me.NewRow,VistaRemesasSEPARow)
            Dim columnValuesArray() As Object = New Object() {Fecha_Factura, Codigo_Cliente, Tipo_Remesa, Serie, Num_Factura, Linea, Fecha, Importe, Recibo, Medio_De_Cobro, Desc_MedioCobro, Num_Remesa, Pagado, Fecha_Pago, Recibo_Impreso, Nombre_Fiscal, Direccion, Codigo_Postal, Poblacion, Nif, Cuenta_Corriente, Inicio_Cta_IBAN, Nombre_Banco, SEPA_BIC, SEPA_Estado_Recibos, SEPA_IBAM_Anterior, SEPA_Cta_Corriente_Anterior, SEPA_Notificar_Cambio_Cuenta, SEPA_Notificar_cambio_Banco, SEPA_Codigo_Mandato, SEPA_Fecha_Mandato, SEPA_Comunicar_Ref_Mandato, SEPA_Codigo_Pais}
            rowVistaRemesasSEPARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaRemesasSEPARow)
            Return rowVistaRemesasSEPARow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaRemesasSEPADataTable = CType(MyBase.Clone,VistaRemesasSEPADataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaRemesasSEPADataTable()
        End Function
    End Class

    Partial Public Class VistaRemesasSEPARow
        Inherits Global.System.Data.DataRow
        Private tableVistaRemesasSEPA As VistaRemesasSEPADataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaRemesasSEPA = CType(Me.Table,VistaRemesasSEPADataTable)
        End Sub

        Public Property Fecha_Factura() As Date
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.Fecha_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Tipo_Remesa() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.Tipo_RemesaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Tipo_RemesaColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.SerieColumn),String)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.Num_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.LineaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.FechaColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.ImporteColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.ImporteColumn) = value
            End Set
        End Property

        Public Property Recibo() As Boolean
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.ReciboColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.ReciboColumn) = value
            End Set
        End Property

        Public Property Medio_De_Cobro() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.Medio_De_CobroColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Medio_De_CobroColumn) = value
            End Set
        End Property

        Public Property Desc_MedioCobro() As String
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.Desc_MedioCobroColumn),String)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Desc_MedioCobroColumn) = value
            End Set
        End Property

        Public Property Num_Remesa() As Decimal
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.Num_RemesaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Num_RemesaColumn) = value
            End Set
        End Property

        Public Property Pagado() As Boolean
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.PagadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.PagadoColumn) = value
            End Set
        End Property

        Public Property Fecha_Pago() As Date
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.Fecha_PagoColumn),Date)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Fecha_PagoColumn) = value
            End Set
        End Property

        Public Property Recibo_Impreso() As Boolean
            Get
                Return CType(Me(Me.tableVistaRemesasSEPA.Recibo_ImpresoColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Recibo_ImpresoColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.Nombre_FiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Nombre_FiscalColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.DireccionColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.PoblacionColumn) = value
            End Set
        End Property

        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.NifColumn) = value
            End Set
        End Property

        Public Property Cuenta_Corriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.Cuenta_CorrienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Corriente' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Cuenta_CorrienteColumn) = value
            End Set
        End Property

        Public Property Inicio_Cta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.Inicio_Cta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inicio_Cta_IBAN' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Inicio_Cta_IBANColumn) = value
            End Set
        End Property

        Public Property Nombre_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.Nombre_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Banco' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.Nombre_BancoColumn) = value
            End Set
        End Property

        Public Property SEPA_BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.SEPA_BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_BIC' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.SEPA_BICColumn) = value
            End Set
        End Property

        Public Property SEPA_Estado_Recibos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.SEPA_Estado_RecibosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Estado_Recibos' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.SEPA_Estado_RecibosColumn) = value
            End Set
        End Property

        Public Property SEPA_IBAM_Anterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.SEPA_IBAM_AnteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_IBAM_Anterior' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.SEPA_IBAM_AnteriorColumn) = value
            End Set
        End Property

        Public Property SEPA_Cta_Corriente_Anterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.SEPA_Cta_Corriente_AnteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Cta_Corriente_Anterior' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.SEPA_Cta_Corriente_AnteriorColumn) = value
            End Set
        End Property

        Public Property SEPA_Notificar_Cambio_Cuenta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.SEPA_Notificar_Cambio_CuentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Notificar_Cambio_Cuenta' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.SEPA_Notificar_Cambio_CuentaColumn) = value
            End Set
        End Property

        Public Property SEPA_Notificar_cambio_Banco() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.SEPA_Notificar_cambio_BancoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Notificar_cambio_Banco' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.SEPA_Notificar_cambio_BancoColumn) = value
            End Set
        End Property

        Public Property SEPA_Codigo_Mandato() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.SEPA_Codigo_MandatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Codigo_Mandato' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.SEPA_Codigo_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Fecha_Mandato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.SEPA_Fecha_MandatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Fecha_Mandato' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.SEPA_Fecha_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Comunicar_Ref_Mandato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.SEPA_Comunicar_Ref_MandatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Comunicar_Ref_Mandato' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.SEPA_Comunicar_Ref_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Codigo_Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaRemesasSEPA.SEPA_Codigo_PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Codigo_Pais' in table 'VistaRemesasSEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaRemesasSEPA.SEPA_Codigo_PaisColumn) = value
            End Set
        End Property

        Public Function IsNombre_FiscalNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.Nombre_FiscalColumn)
        End Function

        Public Sub SetNombre_FiscalNull()
            Me(Me.tableVistaRemesasSEPA.Nombre_FiscalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.DireccionColumn)
        End Function

        Public Sub SetDireccionNull()
            Me(Me.tableVistaRemesasSEPA.DireccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_PostalNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.Codigo_PostalColumn)
        End Function

        Public Sub SetCodigo_PostalNull()
            Me(Me.tableVistaRemesasSEPA.Codigo_PostalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.PoblacionColumn)
        End Function

        Public Sub SetPoblacionNull()
            Me(Me.tableVistaRemesasSEPA.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNifNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.NifColumn)
        End Function

        Public Sub SetNifNull()
            Me(Me.tableVistaRemesasSEPA.NifColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_CorrienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.Cuenta_CorrienteColumn)
        End Function

        Public Sub SetCuenta_CorrienteNull()
            Me(Me.tableVistaRemesasSEPA.Cuenta_CorrienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInicio_Cta_IBANNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.Inicio_Cta_IBANColumn)
        End Function

        Public Sub SetInicio_Cta_IBANNull()
            Me(Me.tableVistaRemesasSEPA.Inicio_Cta_IBANColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_BancoNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.Nombre_BancoColumn)
        End Function

        Public Sub SetNombre_BancoNull()
            Me(Me.tableVistaRemesasSEPA.Nombre_BancoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_BICNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.SEPA_BICColumn)
        End Function

        Public Sub SetSEPA_BICNull()
            Me(Me.tableVistaRemesasSEPA.SEPA_BICColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Estado_RecibosNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.SEPA_Estado_RecibosColumn)
        End Function

        Public Sub SetSEPA_Estado_RecibosNull()
            Me(Me.tableVistaRemesasSEPA.SEPA_Estado_RecibosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_IBAM_AnteriorNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.SEPA_IBAM_AnteriorColumn)
        End Function

        Public Sub SetSEPA_IBAM_AnteriorNull()
            Me(Me.tableVistaRemesasSEPA.SEPA_IBAM_AnteriorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Cta_Corriente_AnteriorNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.SEPA_Cta_Corriente_AnteriorColumn)
        End Function

        Public Sub SetSEPA_Cta_Corriente_AnteriorNull()
            Me(Me.tableVistaRemesasSEPA.SEPA_Cta_Corriente_AnteriorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Notificar_Cambio_CuentaNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.SEPA_Notificar_Cambio_CuentaColumn)
        End Function

        Public Sub SetSEPA_Notificar_Cambio_CuentaNull()
            Me(Me.tableVistaRemesasSEPA.SEPA_Notificar_Cambio_CuentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Notificar_cambio_BancoNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.SEPA_Notificar_cambio_BancoColumn)
        End Function

        Public Sub SetSEPA_Notificar_cambio_BancoNull()
            Me(Me.tableVistaRemesasSEPA.SEPA_Notificar_cambio_BancoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Codigo_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.SEPA_Codigo_MandatoColumn)
        End Function

        Public Sub SetSEPA_Codigo_MandatoNull()
            Me(Me.tableVistaRemesasSEPA.SEPA_Codigo_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Fecha_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.SEPA_Fecha_MandatoColumn)
        End Function

        Public Sub SetSEPA_Fecha_MandatoNull()
            Me(Me.tableVistaRemesasSEPA.SEPA_Fecha_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Comunicar_Ref_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.SEPA_Comunicar_Ref_MandatoColumn)
        End Function

        Public Sub SetSEPA_Comunicar_Ref_MandatoNull()
            Me(Me.tableVistaRemesasSEPA.SEPA_Comunicar_Ref_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Codigo_PaisNull() As Boolean
            Return Me.IsNull(Me.tableVistaRemesasSEPA.SEPA_Codigo_PaisColumn)
        End Function

        Public Sub SetSEPA_Codigo_PaisNull()
            Me(Me.tableVistaRemesasSEPA.SEPA_Codigo_PaisColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class VistaRemesasSEPARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VistaRemesasSEPARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As VistaRemesasSEPARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As VistaRemesasSEPARow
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

    Partial Public Class VistaSeleccionManualVto_SEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaSeleccionManualVto_SEPARow)

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaSeleccionManualVto_SEPARow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaSeleccionManualVto_SEPARow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaSeleccionManualVto_SEPARowChanged(Me, New VistaSeleccionManualVto_SEPARowChangeEvent(CType(e.Row,VistaSeleccionManualVto_SEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaSeleccionManualVto_SEPARowChanging(Me, New VistaSeleccionManualVto_SEPARowChangeEvent(CType(e.Row,VistaSeleccionManualVto_SEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaSeleccionManualVto_SEPARowDeleted(Me, New VistaSeleccionManualVto_SEPARowChangeEvent(CType(e.Row,VistaSeleccionManualVto_SEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaSeleccionManualVto_SEPARowDeleting(Me, New VistaSeleccionManualVto_SEPARowChangeEvent(CType(e.Row,VistaSeleccionManualVto_SEPARow), e.Action))
        End Sub

        Public Sub RemoveVistaSeleccionManualVto_SEPARow(ByVal row As VistaSeleccionManualVto_SEPARow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaSeleccionManualVto_SEPARow
        Inherits Global.System.Data.DataRow
        Private tableVistaSeleccionManualVto_SEPA As VistaSeleccionManualVto_SEPADataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaSeleccionManualVto_SEPA = CType(Me.Table,VistaSeleccionManualVto_SEPADataTable)
        End Sub

        Public Property Fecha_Factura() As Date
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Fecha_FacturaColumn),Date)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Forma_PagoColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Total_Factura() As Decimal
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Total_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Total_FacturaColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SerieColumn),String)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Num_FacturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.LineaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.FechaColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.ImporteColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.ImporteColumn) = value
            End Set
        End Property

        Public Property Recibo() As Boolean
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.ReciboColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.ReciboColumn) = value
            End Set
        End Property

        Public Property Medio_De_Cobro() As Decimal
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Medio_De_CobroColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Medio_De_CobroColumn) = value
            End Set
        End Property

        Public Property Desc_MedioCobro() As String
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Desc_MedioCobroColumn),String)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Desc_MedioCobroColumn) = value
            End Set
        End Property

        Public Property Num_Remesa() As Decimal
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Num_RemesaColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Num_RemesaColumn) = value
            End Set
        End Property

        Public Property Pagado() As Boolean
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.PagadoColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.PagadoColumn) = value
            End Set
        End Property

        Public Property Fecha_Pago() As Date
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Fecha_PagoColumn),Date)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Fecha_PagoColumn) = value
            End Set
        End Property

        Public Property Devolucion() As Boolean
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.DevolucionColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.DevolucionColumn) = value
            End Set
        End Property

        Public Property Comentario_Devolucion() As String
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Comentario_DevolucionColumn),String)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Comentario_DevolucionColumn) = value
            End Set
        End Property

        Public Property Recibo_Impreso() As Boolean
            Get
                Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Recibo_ImpresoColumn),Boolean)
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Recibo_ImpresoColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Nombre_FiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Nombre_FiscalColumn) = value
            End Set
        End Property

        Public Property Nombre_Comercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Nombre_ComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Comercial' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Nombre_ComercialColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.DireccionColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.PoblacionColumn) = value
            End Set
        End Property

        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.NifColumn) = value
            End Set
        End Property

        Public Property Cuenta_Corriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Cuenta_CorrienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Corriente' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Cuenta_CorrienteColumn) = value
            End Set
        End Property

        Public Property Inicio_Cta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.Inicio_Cta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inicio_Cta_IBAN' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.Inicio_Cta_IBANColumn) = value
            End Set
        End Property

        Public Property SEPA_BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_BIC' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_BICColumn) = value
            End Set
        End Property

        Public Property SEPA_Estado_Recibos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Estado_RecibosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Estado_Recibos' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Estado_RecibosColumn) = value
            End Set
        End Property

        Public Property SEPA_IBAM_Anterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_IBAM_AnteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_IBAM_Anterior' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_IBAM_AnteriorColumn) = value
            End Set
        End Property

        Public Property SEPA_Cta_Corriente_Anterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Cta_Corriente_AnteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Cta_Corriente_Anterior' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Cta_Corriente_AnteriorColumn) = value
            End Set
        End Property

        Public Property SEPA_Notificar_Cambio_Cuenta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Notificar_Cambio_CuentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Notificar_Cambio_Cuenta' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Notificar_Cambio_CuentaColumn) = value
            End Set
        End Property

        Public Property SEPA_Notificar_cambio_Banco() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Notificar_cambio_BancoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Notificar_cambio_Banco' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Notificar_cambio_BancoColumn) = value
            End Set
        End Property

        Public Property SEPA_Codigo_Mandato() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Codigo_MandatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Codigo_Mandato' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Codigo_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Fecha_Mandato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Fecha_MandatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Fecha_Mandato' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Fecha_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Comunicar_Ref_Mandato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Comunicar_Ref_MandatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Comunicar_Ref_Mandato' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Comunicar_Ref_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Codigo_Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Codigo_PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Codigo_Pais' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Codigo_PaisColumn) = value
            End Set
        End Property

        Public Property Seleccionada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVistaSeleccionManualVto_SEPA.SeleccionadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seleccionada' in table 'VistaSeleccionManualVto_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaSeleccionManualVto_SEPA.SeleccionadaColumn) = value
            End Set
        End Property

        Public Function IsNombre_FiscalNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.Nombre_FiscalColumn)
        End Function

        Public Sub SetNombre_FiscalNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.Nombre_FiscalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ComercialNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.Nombre_ComercialColumn)
        End Function

        Public Sub SetNombre_ComercialNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.Nombre_ComercialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDireccionNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.DireccionColumn)
        End Function

        Public Sub SetDireccionNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.DireccionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_PostalNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.Codigo_PostalColumn)
        End Function

        Public Sub SetCodigo_PostalNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.Codigo_PostalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.PoblacionColumn)
        End Function

        Public Sub SetPoblacionNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNifNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.NifColumn)
        End Function

        Public Sub SetNifNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.NifColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCuenta_CorrienteNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.Cuenta_CorrienteColumn)
        End Function

        Public Sub SetCuenta_CorrienteNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.Cuenta_CorrienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInicio_Cta_IBANNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.Inicio_Cta_IBANColumn)
        End Function

        Public Sub SetInicio_Cta_IBANNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.Inicio_Cta_IBANColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_BICNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.SEPA_BICColumn)
        End Function

        Public Sub SetSEPA_BICNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_BICColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Estado_RecibosNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Estado_RecibosColumn)
        End Function

        Public Sub SetSEPA_Estado_RecibosNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Estado_RecibosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_IBAM_AnteriorNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.SEPA_IBAM_AnteriorColumn)
        End Function

        Public Sub SetSEPA_IBAM_AnteriorNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_IBAM_AnteriorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Cta_Corriente_AnteriorNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Cta_Corriente_AnteriorColumn)
        End Function

        Public Sub SetSEPA_Cta_Corriente_AnteriorNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Cta_Corriente_AnteriorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Notificar_Cambio_CuentaNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Notificar_Cambio_CuentaColumn)
        End Function

        Public Sub SetSEPA_Notificar_Cambio_CuentaNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Notificar_Cambio_CuentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Notificar_cambio_BancoNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Notificar_cambio_BancoColumn)
        End Function

        Public Sub SetSEPA_Notificar_cambio_BancoNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Notificar_cambio_BancoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Codigo_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Codigo_MandatoColumn)
        End Function

        Public Sub SetSEPA_Codigo_MandatoNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Codigo_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Fecha_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Fecha_MandatoColumn)
        End Function

        Public Sub SetSEPA_Fecha_MandatoNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Fecha_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Comunicar_Ref_MandatoNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Comunicar_Ref_MandatoColumn)
        End Function

        Public Sub SetSEPA_Comunicar_Ref_MandatoNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Comunicar_Ref_MandatoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSEPA_Codigo_PaisNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Codigo_PaisColumn)
        End Function

        Public Sub SetSEPA_Codigo_PaisNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.SEPA_Codigo_PaisColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSeleccionadaNull() As Boolean
            Return Me.IsNull(Me.tableVistaSeleccionManualVto_SEPA.SeleccionadaColumn)
        End Function

        Public Sub SetSeleccionadaNull()
            Me(Me.tableVistaSeleccionManualVto_SEPA.SeleccionadaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class VistaSeleccionManualVto_SEPARowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VistaSeleccionManualVto_SEPARow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As VistaSeleccionManualVto_SEPARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As VistaSeleccionManualVto_SEPARow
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

    Partial Public Class VistaResumenFacturasPorFechaDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaResumenFacturasPorFechaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaResumenFacturasPorFecha"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaResumenFacturasPorFechaRow
            Get
                Return CType(Me.Rows(index),VistaResumenFacturasPorFechaRow)
            End Get
        End Property

        Public Event VistaResumenFacturasPorFechaRowChanging As VistaResumenFacturasPorFechaRowChangeEventHandler

        Public Event VistaResumenFacturasPorFechaRowChanged As VistaResumenFacturasPorFechaRowChangeEventHandler

        Public Event VistaResumenFacturasPorFechaRowDeleting As VistaResumenFacturasPorFechaRowChangeEventHandler

        Public Event VistaResumenFacturasPorFechaRowDeleted As VistaResumenFacturasPorFechaRowChangeEventHandler

        Public Overloads Sub AddVistaResumenFacturasPorFechaRow(ByVal row As VistaResumenFacturasPorFechaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaResumenFacturasPorFechaDataTable = CType(MyBase.Clone,VistaResumenFacturasPorFechaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaResumenFacturasPorFechaDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewVistaResumenFacturasPorFechaRow() As VistaResumenFacturasPorFechaRow
            Return CType(Me.NewRow,VistaResumenFacturasPorFechaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaResumenFacturasPorFechaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaResumenFacturasPorFechaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaResumenFacturasPorFechaRowChanged(Me, New VistaResumenFacturasPorFechaRowChangeEvent(CType(e.Row,VistaResumenFacturasPorFechaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaResumenFacturasPorFechaRowChanging(Me, New VistaResumenFacturasPorFechaRowChangeEvent(CType(e.Row,VistaResumenFacturasPorFechaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaResumenFacturasPorFechaRowDeleted(Me, New VistaResumenFacturasPorFechaRowChangeEvent(CType(e.Row,VistaResumenFacturasPorFechaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaResumenFacturasPorFechaRowDeleting(Me, New VistaResumenFacturasPorFechaRowChangeEvent(CType(e.Row,VistaResumenFacturasPorFechaRow), e.Action))
        End Sub

        Public Sub RemoveVistaResumenFacturasPorFechaRow(ByVal row As VistaResumenFacturasPorFechaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaResumenFacturasPorFechaRow
        Inherits Global.System.Data.DataRow
        Private tableVistaResumenFacturasPorFecha As VistaResumenFacturasPorFechaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaResumenFacturasPorFecha = CType(Me.Table,VistaResumenFacturasPorFechaDataTable)
        End Sub
    End Class

    Public Class VistaResumenFacturasPorFechaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VistaResumenFacturasPorFechaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As VistaResumenFacturasPorFechaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As VistaResumenFacturasPorFechaRow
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

    Partial Public Class FacturasVentaVencimientosImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVentaVencimientosImpresionAuxRow)
        Private columnFecha_Vto8 As Global.System.Data.DataColumn
        Private columnImporte_Vto8 As Global.System.Data.DataColumn
        Private columnFecha_Vto9 As Global.System.Data.DataColumn
        Private columnImporte_Vto9 As Global.System.Data.DataColumn
        Private columnFecha_Vto10 As Global.System.Data.DataColumn
        Private columnImporte_Vto10 As Global.System.Data.DataColumn
        Private columnFecha_Vto11 As Global.System.Data.DataColumn
        Private columnImporte_Vto11 As Global.System.Data.DataColumn
        Private columnFecha_Vto12 As Global.System.Data.DataColumn
        Private columnImporte_Vto12 As Global.System.Data.DataColumn
        Private columnMedioCobro1 As Global.System.Data.DataColumn
        Private columnMedioCobro2 As Global.System.Data.DataColumn
        Private columnMedioCobro3 As Global.System.Data.DataColumn
        Private columnMedioCobro4 As Global.System.Data.DataColumn
        Private columnMedioCobro5 As Global.System.Data.DataColumn
        Private columnMedioCobro6 As Global.System.Data.DataColumn
        Private columnMedioCobro7 As Global.System.Data.DataColumn
        Private columnMedioCobro8 As Global.System.Data.DataColumn
        Private columnMedioCobro9 As Global.System.Data.DataColumn
        Private columnMedioCobro10 As Global.System.Data.DataColumn
        Private columnMedioCobro11 As Global.System.Data.DataColumn
        Private columnMedioCobro12 As Global.System.Data.DataColumn
        Private columnFormaPago1 As Global.System.Data.DataColumn
        Private columnFormaPago2 As Global.System.Data.DataColumn
        Private columnFormaPago3 As Global.System.Data.DataColumn
        Private columnFormaPago4 As Global.System.Data.DataColumn
        Private columnFormaPago5 As Global.System.Data.DataColumn
        Private columnFormaPago6 As Global.System.Data.DataColumn
        Private columnFormaPago7 As Global.System.Data.DataColumn
        Private columnFormaPago8 As Global.System.Data.DataColumn
        Private columnFormaPago9 As Global.System.Data.DataColumn
        Private columnFormaPago10 As Global.System.Data.DataColumn
        Private columnFormaPago11 As Global.System.Data.DataColumn
        Private columnFormaPago12 As Global.System.Data.DataColumn
        Private columnFecha_Vto1 As Global.System.Data.DataColumn
        Private columnImporte_Vto1 As Global.System.Data.DataColumn
        Private columnFecha_Vto2 As Global.System.Data.DataColumn
        Private columnImporte_Vto2 As Global.System.Data.DataColumn
        Private columnFecha_Vto3 As Global.System.Data.DataColumn
        Private columnImporte_Vto3 As Global.System.Data.DataColumn
        Private columnFecha_Vto4 As Global.System.Data.DataColumn
        Private columnImporte_Vto4 As Global.System.Data.DataColumn
        Private columnFecha_Vto5 As Global.System.Data.DataColumn
        Private columnImporte_Vto5 As Global.System.Data.DataColumn
        Private columnFecha_Vto6 As Global.System.Data.DataColumn
        Private columnImporte_Vto6 As Global.System.Data.DataColumn
        Private columnFecha_Vto7 As Global.System.Data.DataColumn
        Private columnImporte_Vto7 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasVentaVencimientosImpresionAux"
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

        Public ReadOnly Property Fecha_Vto8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto8
            End Get
        End Property

        Public ReadOnly Property Importe_Vto8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto8
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto9
            End Get
        End Property

        Public ReadOnly Property Importe_Vto9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto9
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto10
            End Get
        End Property

        Public ReadOnly Property Importe_Vto10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto10
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto11
            End Get
        End Property

        Public ReadOnly Property Importe_Vto11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto11
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto12
            End Get
        End Property

        Public ReadOnly Property Importe_Vto12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto12
            End Get
        End Property

        Public ReadOnly Property MedioCobro1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro1
            End Get
        End Property

        Public ReadOnly Property MedioCobro2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro2
            End Get
        End Property

        Public ReadOnly Property MedioCobro3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro3
            End Get
        End Property

        Public ReadOnly Property MedioCobro4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro4
            End Get
        End Property

        Public ReadOnly Property MedioCobro5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro5
            End Get
        End Property

        Public ReadOnly Property MedioCobro6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro6
            End Get
        End Property

        Public ReadOnly Property MedioCobro7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro7
            End Get
        End Property

        Public ReadOnly Property MedioCobro8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro8
            End Get
        End Property

        Public ReadOnly Property MedioCobro9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro9
            End Get
        End Property

        Public ReadOnly Property MedioCobro10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro10
            End Get
        End Property

        Public ReadOnly Property MedioCobro11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro11
            End Get
        End Property

        Public ReadOnly Property MedioCobro12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedioCobro12
            End Get
        End Property

        Public ReadOnly Property FormaPago1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago1
            End Get
        End Property

        Public ReadOnly Property FormaPago2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago2
            End Get
        End Property

        Public ReadOnly Property FormaPago3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago3
            End Get
        End Property

        Public ReadOnly Property FormaPago4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago4
            End Get
        End Property

        Public ReadOnly Property FormaPago5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago5
            End Get
        End Property

        Public ReadOnly Property FormaPago6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago6
            End Get
        End Property

        Public ReadOnly Property FormaPago7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago7
            End Get
        End Property

        Public ReadOnly Property FormaPago8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago8
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto1
            End Get
        End Property

        Public ReadOnly Property Importe_Vto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto1
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto2
            End Get
        End Property

        Public ReadOnly Property Importe_Vto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto2
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto3
            End Get
        End Property

        Public ReadOnly Property Importe_Vto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto3
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto4
            End Get
        End Property

        Public ReadOnly Property Importe_Vto4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto4
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto5
            End Get
        End Property

        Public ReadOnly Property Importe_Vto5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto5
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto6
            End Get
        End Property

        Public ReadOnly Property Importe_Vto6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto6
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto7
            End Get
        End Property

        Public ReadOnly Property Importe_Vto7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vto7
            End Get
        End Property

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FacturasVentaVencimientosImpresionAuxRowChanged(Me, New FacturasVentaVencimientosImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaVencimientosImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FacturasVentaVencimientosImpresionAuxRowChanging(Me, New FacturasVentaVencimientosImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaVencimientosImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FacturasVentaVencimientosImpresionAuxRowDeleted(Me, New FacturasVentaVencimientosImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaVencimientosImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FacturasVentaVencimientosImpresionAuxRowDeleting(Me, New FacturasVentaVencimientosImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaVencimientosImpresionAuxRow), e.Action))
        End Sub

        Public Sub RemoveFacturasVentaVencimientosImpresionAuxRow(ByVal row As FacturasVentaVencimientosImpresionAuxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FacturasVentaVencimientosImpresionAuxRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasVentaVencimientosImpresionAux = CType(Me.Table,FacturasVentaVencimientosImpresionAuxDataTable)
        End Sub

        Public Property FormaPago12() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago12' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago12Column) = value
            End Set
        End Property

        Public Property Fecha_Vto1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto1' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto1Column) = value
            End Set
        End Property

        Public Property Importe_Vto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Vto1' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto1Column) = value
            End Set
        End Property

        Public Property Fecha_Vto2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto2' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto2Column) = value
            End Set
        End Property

        Public Property Importe_Vto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Vto2' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto2Column) = value
            End Set
        End Property

        Public Property Fecha_Vto3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto3' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto3Column) = value
            End Set
        End Property

        Public Property Importe_Vto3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Vto3' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto3Column) = value
            End Set
        End Property

        Public Property Fecha_Vto4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto4' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto4Column) = value
            End Set
        End Property

        Public Property Importe_Vto4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Vto4' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto4Column) = value
            End Set
        End Property

        Public Property Fecha_Vto5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto5' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto5Column) = value
            End Set
        End Property

        Public Property Importe_Vto5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Vto5' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto5Column) = value
            End Set
        End Property

        Public Property Fecha_Vto6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto6' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto6Column) = value
            End Set
        End Property

        Public Property Importe_Vto6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Vto6' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto6Column) = value
            End Set
        End Property

        Public Property Fecha_Vto7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto7' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto7Column) = value
            End Set
        End Property

        Public Property Importe_Vto7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Vto7' in table 'FacturasVentaVencimientosImpresionAux' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto7Column) = value
            End Set
        End Property

        Public Function IsFecha_Vto8Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto8Column)
        End Function

        Public Sub SetFecha_Vto8Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto8Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto8Column)
        End Function

        Public Sub SetImporte_Vto8Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Vto9Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto9Column)
        End Function

        Public Sub SetFecha_Vto9Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto9Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto9Column)
        End Function

        Public Sub SetImporte_Vto9Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Vto10Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto10Column)
        End Function

        Public Sub SetFecha_Vto10Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto10Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto10Column)
        End Function

        Public Sub SetImporte_Vto10Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Vto11Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto11Column)
        End Function

        Public Sub SetFecha_Vto11Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto11Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto11Column)
        End Function

        Public Sub SetImporte_Vto11Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Vto12Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto12Column)
        End Function

        Public Sub SetFecha_Vto12Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto12Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto12Column)
        End Function

        Public Sub SetImporte_Vto12Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro1Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro1Column)
        End Function

        Public Sub SetMedioCobro1Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro2Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro2Column)
        End Function

        Public Sub SetMedioCobro2Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro3Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro3Column)
        End Function

        Public Sub SetMedioCobro3Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro4Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro4Column)
        End Function

        Public Sub SetMedioCobro4Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro5Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro5Column)
        End Function

        Public Sub SetMedioCobro5Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro6Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro6Column)
        End Function

        Public Sub SetMedioCobro6Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro7Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro7Column)
        End Function

        Public Sub SetMedioCobro7Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro8Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro8Column)
        End Function

        Public Sub SetMedioCobro8Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro9Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro9Column)
        End Function

        Public Sub SetMedioCobro9Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro10Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro10Column)
        End Function

        Public Sub SetMedioCobro10Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro11Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro11Column)
        End Function

        Public Sub SetMedioCobro11Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedioCobro12Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro12Column)
        End Function

        Public Sub SetMedioCobro12Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.MedioCobro12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago1Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago1Column)
        End Function

        Public Sub SetFormaPago1Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago2Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago2Column)
        End Function

        Public Sub SetFormaPago2Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago3Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago3Column)
        End Function

        Public Sub SetFormaPago3Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago4Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago4Column)
        End Function

        Public Sub SetFormaPago4Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago5Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago5Column)
        End Function

        Public Sub SetFormaPago5Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago6Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago6Column)
        End Function

        Public Sub SetFormaPago6Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago7Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago7Column)
        End Function

        Public Sub SetFormaPago7Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago8Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago8Column)
        End Function

        Public Sub SetFormaPago8Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago9Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago9Column)
        End Function

        Public Sub SetFormaPago9Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago10Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago10Column)
        End Function

        Public Sub SetFormaPago10Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago11Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago11Column)
        End Function

        Public Sub SetFormaPago11Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPago12Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago12Column)
        End Function

        Public Sub SetFormaPago12Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.FormaPago12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Vto1Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto1Column)
        End Function

        Public Sub SetFecha_Vto1Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto1Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto1Column)
        End Function

        Public Sub SetImporte_Vto1Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Vto2Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto2Column)
        End Function

        Public Sub SetFecha_Vto2Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto2Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto2Column)
        End Function

        Public Sub SetImporte_Vto2Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Vto3Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto3Column)
        End Function

        Public Sub SetFecha_Vto3Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto3Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto3Column)
        End Function

        Public Sub SetImporte_Vto3Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Vto4Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto4Column)
        End Function

        Public Sub SetFecha_Vto4Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto4Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto4Column)
        End Function

        Public Sub SetImporte_Vto4Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Vto5Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto5Column)
        End Function

        Public Sub SetFecha_Vto5Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto5Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto5Column)
        End Function

        Public Sub SetImporte_Vto5Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Vto6Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto6Column)
        End Function

        Public Sub SetFecha_Vto6Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto6Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto6Column)
        End Function

        Public Sub SetImporte_Vto6Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Vto7Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto7Column)
        End Function

        Public Sub SetFecha_Vto7Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Fecha_Vto7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_Vto7Null() As Boolean
            Return Me.IsNull(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto7Column)
        End Function

        Public Sub SetImporte_Vto7Null()
            Me(Me.tableFacturasVentaVencimientosImpresionAux.Importe_Vto7Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class FacturasVentaVencimientosImpresionAuxRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FacturasVentaVencimientosImpresionAuxRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FacturasVentaVencimientosImpresionAuxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FacturasVentaVencimientosImpresionAuxRow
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

    Partial Public Class FacturasVentaNSeriesImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of FacturasVentaNSeriesImpresionAuxRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "FacturasVentaNSeriesImpresionAux"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As FacturasVentaNSeriesImpresionAuxRow
            Get
                Return CType(Me.Rows(index),FacturasVentaNSeriesImpresionAuxRow)
            End Get
        End Property

        Public Event FacturasVentaNSeriesImpresionAuxRowChanging As FacturasVentaNSeriesImpresionAuxRowChangeEventHandler

        Public Event FacturasVentaNSeriesImpresionAuxRowChanged As FacturasVentaNSeriesImpresionAuxRowChangeEventHandler

        Public Event FacturasVentaNSeriesImpresionAuxRowDeleting As FacturasVentaNSeriesImpresionAuxRowChangeEventHandler

        Public Event FacturasVentaNSeriesImpresionAuxRowDeleted As FacturasVentaNSeriesImpresionAuxRowChangeEventHandler

        Public Overloads Sub AddFacturasVentaNSeriesImpresionAuxRow(ByVal row As FacturasVentaNSeriesImpresionAuxRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FacturasVentaNSeriesImpresionAuxDataTable = CType(MyBase.Clone,FacturasVentaNSeriesImpresionAuxDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FacturasVentaNSeriesImpresionAuxDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
            ' The serial numbers of an invoice's note lines, for printing.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("N_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Public Function NewFacturasVentaNSeriesImpresionAuxRow() As FacturasVentaNSeriesImpresionAuxRow
            Return CType(Me.NewRow,FacturasVentaNSeriesImpresionAuxRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FacturasVentaNSeriesImpresionAuxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FacturasVentaNSeriesImpresionAuxRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FacturasVentaNSeriesImpresionAuxRowChanged(Me, New FacturasVentaNSeriesImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaNSeriesImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FacturasVentaNSeriesImpresionAuxRowChanging(Me, New FacturasVentaNSeriesImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaNSeriesImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FacturasVentaNSeriesImpresionAuxRowDeleted(Me, New FacturasVentaNSeriesImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaNSeriesImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FacturasVentaNSeriesImpresionAuxRowDeleting(Me, New FacturasVentaNSeriesImpresionAuxRowChangeEvent(CType(e.Row,FacturasVentaNSeriesImpresionAuxRow), e.Action))
        End Sub

        Public Sub RemoveFacturasVentaNSeriesImpresionAuxRow(ByVal row As FacturasVentaNSeriesImpresionAuxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FacturasVentaNSeriesImpresionAuxRow
        Inherits Global.System.Data.DataRow
        Private tableFacturasVentaNSeriesImpresionAux As FacturasVentaNSeriesImpresionAuxDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasVentaNSeriesImpresionAux = CType(Me.Table,FacturasVentaNSeriesImpresionAuxDataTable)
        End Sub
    End Class

    Public Class FacturasVentaNSeriesImpresionAuxRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FacturasVentaNSeriesImpresionAuxRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As FacturasVentaNSeriesImpresionAuxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As FacturasVentaNSeriesImpresionAuxRow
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

    Partial Public Class AlbaranesVentaSublineasTyCImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesVentaSublineasTyCImpresionAuxRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "AlbaranesVentaSublineasTyCImpresionAux"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As AlbaranesVentaSublineasTyCImpresionAuxRow
            Get
                Return CType(Me.Rows(index),AlbaranesVentaSublineasTyCImpresionAuxRow)
            End Get
        End Property

        Public Event AlbaranesVentaSublineasTyCImpresionAuxRowChanging As AlbaranesVentaSublineasTyCImpresionAuxRowChangeEventHandler

        Public Event AlbaranesVentaSublineasTyCImpresionAuxRowChanged As AlbaranesVentaSublineasTyCImpresionAuxRowChangeEventHandler

        Public Event AlbaranesVentaSublineasTyCImpresionAuxRowDeleting As AlbaranesVentaSublineasTyCImpresionAuxRowChangeEventHandler

        Public Event AlbaranesVentaSublineasTyCImpresionAuxRowDeleted As AlbaranesVentaSublineasTyCImpresionAuxRowChangeEventHandler

        Public Overloads Sub AddAlbaranesVentaSublineasTyCImpresionAuxRow(ByVal row As AlbaranesVentaSublineasTyCImpresionAuxRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AlbaranesVentaSublineasTyCImpresionAuxDataTable = CType(MyBase.Clone,AlbaranesVentaSublineasTyCImpresionAuxDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AlbaranesVentaSublineasTyCImpresionAuxDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewAlbaranesVentaSublineasTyCImpresionAuxRow() As AlbaranesVentaSublineasTyCImpresionAuxRow
            Return CType(Me.NewRow,AlbaranesVentaSublineasTyCImpresionAuxRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlbaranesVentaSublineasTyCImpresionAuxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlbaranesVentaSublineasTyCImpresionAuxRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AlbaranesVentaSublineasTyCImpresionAuxRowChanged(Me, New AlbaranesVentaSublineasTyCImpresionAuxRowChangeEvent(CType(e.Row,AlbaranesVentaSublineasTyCImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AlbaranesVentaSublineasTyCImpresionAuxRowChanging(Me, New AlbaranesVentaSublineasTyCImpresionAuxRowChangeEvent(CType(e.Row,AlbaranesVentaSublineasTyCImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AlbaranesVentaSublineasTyCImpresionAuxRowDeleted(Me, New AlbaranesVentaSublineasTyCImpresionAuxRowChangeEvent(CType(e.Row,AlbaranesVentaSublineasTyCImpresionAuxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AlbaranesVentaSublineasTyCImpresionAuxRowDeleting(Me, New AlbaranesVentaSublineasTyCImpresionAuxRowChangeEvent(CType(e.Row,AlbaranesVentaSublineasTyCImpresionAuxRow), e.Action))
        End Sub

        Public Sub RemoveAlbaranesVentaSublineasTyCImpresionAuxRow(ByVal row As AlbaranesVentaSublineasTyCImpresionAuxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AlbaranesVentaSublineasTyCImpresionAuxRow
        Inherits Global.System.Data.DataRow
        Private tableAlbaranesVentaSublineasTyCImpresionAux As AlbaranesVentaSublineasTyCImpresionAuxDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlbaranesVentaSublineasTyCImpresionAux = CType(Me.Table,AlbaranesVentaSublineasTyCImpresionAuxDataTable)
        End Sub
    End Class

    Public Class AlbaranesVentaSublineasTyCImpresionAuxRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AlbaranesVentaSublineasTyCImpresionAuxRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As AlbaranesVentaSublineasTyCImpresionAuxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As AlbaranesVentaSublineasTyCImpresionAuxRow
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
