Option Strict Off
Option Explicit On

Partial Public Class DsSeriesTpv
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SeriesTpvDataTable
        Inherits Global.System.Data.TypedTableBase(Of SeriesTpvRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn
        
        Private columnIva_Incluido As Global.System.Data.DataColumn
        
        Private columnIvaGeneral_IvaArticulo As Global.System.Data.DataColumn
        
        Private columnTipo_Iva As Global.System.Data.DataColumn
        
        Private columnDiseno_Facturas As Global.System.Data.DataColumn
        
        Private columnDiseno_Facturas_Opcional As Global.System.Data.DataColumn
        
        Private columnDiseno_Comprobantes As Global.System.Data.DataColumn
        
        Private columnDiseno_SDO As Global.System.Data.DataColumn
        
        Private columnDiseno_Ticket_Regalo As Global.System.Data.DataColumn
        
        Private columnDiseno_Albaranes As Global.System.Data.DataColumn
        
        Private columnTipo_Documento As Global.System.Data.DataColumn
        
        Private columnCta_Clientes As Global.System.Data.DataColumn
        
        Private columnCta_Ventas As Global.System.Data.DataColumn
        
        Private columnCta_Propinas As Global.System.Data.DataColumn
        
        Private columnSerieContaplus As Global.System.Data.DataColumn
        
        Private columnSeparado_Agrupado As Global.System.Data.DataColumn
        
        Private columnAgruparCantidad As Global.System.Data.DataColumn
        
        Private columnRupturaCliente As Global.System.Data.DataColumn
        
        Private columnCtaClienteGeneral_Propia As Global.System.Data.DataColumn
        
        Private columnAplicarCtaPorArticulo As Global.System.Data.DataColumn
        
        Private columnContador_Documentos As Global.System.Data.DataColumn
        
        Private columnContador_TicketsAgrupados As Global.System.Data.DataColumn
        
        Private columnSerie_Inactiva As Global.System.Data.DataColumn
        
        Private columnVendedorNIF As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RupturaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRupturaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CtaClienteGeneral_PropiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtaClienteGeneral_Propia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AplicarCtaPorArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarCtaPorArticulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Contador_DocumentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador_Documentos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Contador_TicketsAgrupadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador_TicketsAgrupados
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Serie_InactivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Inactiva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VendedorNIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorNIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SeriesTpvRow
            Get
                Return CType(Me.Rows(index),SeriesTpvRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SeriesTpvRowChanging As SeriesTpvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SeriesTpvRowChanged As SeriesTpvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SeriesTpvRowDeleting As SeriesTpvRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SeriesTpvRowDeleted As SeriesTpvRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddSeriesTpvRow(ByVal row As SeriesTpvRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSeriesTpvRow( _
                    ByVal Serie As String,  _
                    ByVal Descripcion As String,  _
                    ByVal Descripcion_Abreviada As String,  _
                    ByVal Iva_Incluido As Boolean,  _
                    ByVal IvaGeneral_IvaArticulo As Decimal,  _
                    ByVal Tipo_Iva As Decimal,  _
                    ByVal Diseno_Facturas As String,  _
                    ByVal Diseno_Facturas_Opcional As String,  _
                    ByVal Diseno_Comprobantes As String,  _
                    ByVal Diseno_SDO As String,  _
                    ByVal Diseno_Ticket_Regalo As String,  _
                    ByVal Diseno_Albaranes As String,  _
                    ByVal Tipo_Documento As Decimal,  _
                    ByVal Cta_Clientes As String,  _
                    ByVal Cta_Ventas As String,  _
                    ByVal Cta_Propinas As String,  _
                    ByVal SerieContaplus As String,  _
                    ByVal Separado_Agrupado As Decimal,  _
                    ByVal AgruparCantidad As Decimal,  _
                    ByVal RupturaCliente As Boolean,  _
                    ByVal CtaClienteGeneral_Propia As Decimal,  _
                    ByVal AplicarCtaPorArticulo As Boolean,  _
                    ByVal Contador_Documentos As Decimal,  _
                    ByVal Contador_TicketsAgrupados As Decimal,  _
                    ByVal Serie_Inactiva As Boolean,  _
                    ByVal VendedorNIF As String) As SeriesTpvRow
            Dim rowSeriesTpvRow As SeriesTpvRow = CType(Me.NewRow,SeriesTpvRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Descripcion, Descripcion_Abreviada, Iva_Incluido, IvaGeneral_IvaArticulo, Tipo_Iva, Diseno_Facturas, Diseno_Facturas_Opcional, Diseno_Comprobantes, Diseno_SDO, Diseno_Ticket_Regalo, Diseno_Albaranes, Tipo_Documento, Cta_Clientes, Cta_Ventas, Cta_Propinas, SerieContaplus, Separado_Agrupado, AgruparCantidad, RupturaCliente, CtaClienteGeneral_Propia, AplicarCtaPorArticulo, Contador_Documentos, Contador_TicketsAgrupados, Serie_Inactiva, VendedorNIF}
            rowSeriesTpvRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSeriesTpvRow)
            Return rowSeriesTpvRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerie(ByVal Serie As String) As SeriesTpvRow
            Return CType(Me.Rows.Find(New Object() {Serie}),SeriesTpvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SeriesTpvDataTable = CType(MyBase.Clone,SeriesTpvDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SeriesTpvDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion_Abreviada = MyBase.Columns("Descripcion_Abreviada")
            Me.columnIva_Incluido = MyBase.Columns("Iva_Incluido")
            Me.columnIvaGeneral_IvaArticulo = MyBase.Columns("IvaGeneral_IvaArticulo")
            Me.columnTipo_Iva = MyBase.Columns("Tipo_Iva")
            Me.columnDiseno_Facturas = MyBase.Columns("Diseno_Facturas")
            Me.columnDiseno_Facturas_Opcional = MyBase.Columns("Diseno_Facturas_Opcional")
            Me.columnDiseno_Comprobantes = MyBase.Columns("Diseno_Comprobantes")
            Me.columnDiseno_SDO = MyBase.Columns("Diseno_SDO")
            Me.columnDiseno_Ticket_Regalo = MyBase.Columns("Diseno_Ticket_Regalo")
            Me.columnDiseno_Albaranes = MyBase.Columns("Diseno_Albaranes")
            Me.columnTipo_Documento = MyBase.Columns("Tipo_Documento")
            Me.columnCta_Clientes = MyBase.Columns("Cta_Clientes")
            Me.columnCta_Ventas = MyBase.Columns("Cta_Ventas")
            Me.columnCta_Propinas = MyBase.Columns("Cta_Propinas")
            Me.columnSerieContaplus = MyBase.Columns("SerieContaplus")
            Me.columnSeparado_Agrupado = MyBase.Columns("Separado_Agrupado")
            Me.columnAgruparCantidad = MyBase.Columns("AgruparCantidad")
            Me.columnRupturaCliente = MyBase.Columns("RupturaCliente")
            Me.columnCtaClienteGeneral_Propia = MyBase.Columns("CtaClienteGeneral_Propia")
            Me.columnAplicarCtaPorArticulo = MyBase.Columns("AplicarCtaPorArticulo")
            Me.columnContador_Documentos = MyBase.Columns("Contador_Documentos")
            Me.columnContador_TicketsAgrupados = MyBase.Columns("Contador_TicketsAgrupados")
            Me.columnSerie_Inactiva = MyBase.Columns("Serie_Inactiva")
            Me.columnVendedorNIF = MyBase.Columns("VendedorNIF")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcion_Abreviada = New Global.System.Data.DataColumn("Descripcion_Abreviada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Abreviada)
            Me.columnIva_Incluido = New Global.System.Data.DataColumn("Iva_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva_Incluido)
            Me.columnIvaGeneral_IvaArticulo = New Global.System.Data.DataColumn("IvaGeneral_IvaArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaGeneral_IvaArticulo)
            Me.columnTipo_Iva = New Global.System.Data.DataColumn("Tipo_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Iva)
            Me.columnDiseno_Facturas = New Global.System.Data.DataColumn("Diseno_Facturas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Facturas)
            Me.columnDiseno_Facturas_Opcional = New Global.System.Data.DataColumn("Diseno_Facturas_Opcional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Facturas_Opcional)
            Me.columnDiseno_Comprobantes = New Global.System.Data.DataColumn("Diseno_Comprobantes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Comprobantes)
            Me.columnDiseno_SDO = New Global.System.Data.DataColumn("Diseno_SDO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_SDO)
            Me.columnDiseno_Ticket_Regalo = New Global.System.Data.DataColumn("Diseno_Ticket_Regalo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Ticket_Regalo)
            Me.columnDiseno_Albaranes = New Global.System.Data.DataColumn("Diseno_Albaranes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Albaranes)
            Me.columnTipo_Documento = New Global.System.Data.DataColumn("Tipo_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Documento)
            Me.columnCta_Clientes = New Global.System.Data.DataColumn("Cta_Clientes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Clientes)
            Me.columnCta_Ventas = New Global.System.Data.DataColumn("Cta_Ventas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Ventas)
            Me.columnCta_Propinas = New Global.System.Data.DataColumn("Cta_Propinas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Propinas)
            Me.columnSerieContaplus = New Global.System.Data.DataColumn("SerieContaplus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieContaplus)
            Me.columnSeparado_Agrupado = New Global.System.Data.DataColumn("Separado_Agrupado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparado_Agrupado)
            Me.columnAgruparCantidad = New Global.System.Data.DataColumn("AgruparCantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgruparCantidad)
            Me.columnRupturaCliente = New Global.System.Data.DataColumn("RupturaCliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRupturaCliente)
            Me.columnCtaClienteGeneral_Propia = New Global.System.Data.DataColumn("CtaClienteGeneral_Propia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtaClienteGeneral_Propia)
            Me.columnAplicarCtaPorArticulo = New Global.System.Data.DataColumn("AplicarCtaPorArticulo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarCtaPorArticulo)
            Me.columnContador_Documentos = New Global.System.Data.DataColumn("Contador_Documentos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador_Documentos)
            Me.columnContador_TicketsAgrupados = New Global.System.Data.DataColumn("Contador_TicketsAgrupados", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador_TicketsAgrupados)
            Me.columnSerie_Inactiva = New Global.System.Data.DataColumn("Serie_Inactiva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Inactiva)
            Me.columnVendedorNIF = New Global.System.Data.DataColumn("VendedorNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorNIF)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.Unique = true
            Me.columnSerie.MaxLength = 10
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnDescripcion_Abreviada.AllowDBNull = false
            Me.columnDescripcion_Abreviada.MaxLength = 10
            Me.columnIva_Incluido.AllowDBNull = false
            Me.columnIvaGeneral_IvaArticulo.AllowDBNull = false
            Me.columnTipo_Iva.AllowDBNull = false
            Me.columnDiseno_Facturas.AllowDBNull = false
            Me.columnDiseno_Facturas.MaxLength = 20
            Me.columnDiseno_Facturas_Opcional.AllowDBNull = false
            Me.columnDiseno_Facturas_Opcional.MaxLength = 20
            Me.columnDiseno_Comprobantes.AllowDBNull = false
            Me.columnDiseno_Comprobantes.MaxLength = 20
            Me.columnDiseno_SDO.AllowDBNull = false
            Me.columnDiseno_SDO.MaxLength = 20
            Me.columnDiseno_Ticket_Regalo.AllowDBNull = false
            Me.columnDiseno_Ticket_Regalo.MaxLength = 20
            Me.columnDiseno_Albaranes.AllowDBNull = false
            Me.columnDiseno_Albaranes.MaxLength = 20
            Me.columnTipo_Documento.AllowDBNull = false
            Me.columnCta_Clientes.AllowDBNull = false
            Me.columnCta_Clientes.MaxLength = 12
            Me.columnCta_Ventas.AllowDBNull = false
            Me.columnCta_Ventas.MaxLength = 12
            Me.columnCta_Propinas.AllowDBNull = false
            Me.columnCta_Propinas.MaxLength = 12
            Me.columnSerieContaplus.AllowDBNull = false
            Me.columnSerieContaplus.MaxLength = 1
            Me.columnSeparado_Agrupado.AllowDBNull = false
            Me.columnAgruparCantidad.AllowDBNull = false
            Me.columnRupturaCliente.AllowDBNull = false
            Me.columnCtaClienteGeneral_Propia.AllowDBNull = false
            Me.columnAplicarCtaPorArticulo.AllowDBNull = false
            Me.columnContador_Documentos.AllowDBNull = false
            Me.columnContador_TicketsAgrupados.AllowDBNull = false
            Me.columnSerie_Inactiva.AllowDBNull = false
            Me.columnVendedorNIF.AllowDBNull = false
            Me.columnVendedorNIF.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSeriesTpvRow() As SeriesTpvRow
            Return CType(Me.NewRow,SeriesTpvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SeriesTpvRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SeriesTpvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SeriesTpvRowChangedEvent) Is Nothing) Then
                RaiseEvent SeriesTpvRowChanged(Me, New SeriesTpvRowChangeEvent(CType(e.Row,SeriesTpvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SeriesTpvRowChangingEvent) Is Nothing) Then
                RaiseEvent SeriesTpvRowChanging(Me, New SeriesTpvRowChangeEvent(CType(e.Row,SeriesTpvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SeriesTpvRowDeletedEvent) Is Nothing) Then
                RaiseEvent SeriesTpvRowDeleted(Me, New SeriesTpvRowChangeEvent(CType(e.Row,SeriesTpvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SeriesTpvRowDeletingEvent) Is Nothing) Then
                RaiseEvent SeriesTpvRowDeleting(Me, New SeriesTpvRowChangeEvent(CType(e.Row,SeriesTpvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSeriesTpvRow(ByVal row As SeriesTpvRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DsSeriesTpv = New DsSeriesTpv
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SeriesTpvDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
