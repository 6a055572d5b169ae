Partial Public Class DsFacturasGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VistaSeleccionManualVto_SEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaSeleccionManualVto_SEPARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cuenta_CorrienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Corriente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Inicio_Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInicio_Cta_IBAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SEPA_BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_BIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SEPA_Estado_RecibosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Estado_Recibos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SEPA_IBAM_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_IBAM_Anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SEPA_Cta_Corriente_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Cta_Corriente_Anterior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SEPA_Notificar_Cambio_CuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Notificar_Cambio_Cuenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SEPA_Notificar_cambio_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Notificar_cambio_Banco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SEPA_Codigo_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Codigo_Mandato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SEPA_Fecha_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Fecha_Mandato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SEPA_Comunicar_Ref_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Comunicar_Ref_Mandato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SEPA_Codigo_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Codigo_Pais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SeleccionadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeleccionada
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaSeleccionManualVto_SEPARow
            Get
                Return CType(Me.Rows(index),VistaSeleccionManualVto_SEPARow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddVistaSeleccionManualVto_SEPARow(ByVal row As VistaSeleccionManualVto_SEPARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddVistaSeleccionManualVto_SEPARow( _
                    ByVal Fecha_Factura As Date,  _
                    ByVal Codigo_Cliente As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Total_Factura As Decimal,  _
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
                    ByVal Devolucion As Boolean,  _
                    ByVal Comentario_Devolucion As String,  _
                    ByVal Recibo_Impreso As Boolean,  _
                    ByVal Nombre_Fiscal As String,  _
                    ByVal Nombre_Comercial As String,  _
                    ByVal Direccion As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Nif As String,  _
                    ByVal Cuenta_Corriente As String,  _
                    ByVal Inicio_Cta_IBAN As String,  _
                    ByVal SEPA_BIC As String,  _
                    ByVal SEPA_Estado_Recibos As Decimal,  _
                    ByVal SEPA_IBAM_Anterior As String,  _
                    ByVal SEPA_Cta_Corriente_Anterior As String,  _
                    ByVal SEPA_Notificar_Cambio_Cuenta As Boolean,  _
                    ByVal SEPA_Notificar_cambio_Banco As Boolean,  _
                    ByVal SEPA_Codigo_Mandato As String,  _
                    ByVal SEPA_Fecha_Mandato As Date,  _
                    ByVal SEPA_Comunicar_Ref_Mandato As Boolean,  _
                    ByVal SEPA_Codigo_Pais As String,  _
                    ByVal Seleccionada As Boolean) As VistaSeleccionManualVto_SEPARow
            Dim rowVistaSeleccionManualVto_SEPARow As VistaSeleccionManualVto_SEPARow = CType(Me.NewRow,VistaSeleccionManualVto_SEPARow)
            Dim columnValuesArray() As Object = New Object() {Fecha_Factura, Codigo_Cliente, Forma_Pago, Total_Factura, Serie, Num_Factura, Linea, Fecha, Importe, Recibo, Medio_De_Cobro, Desc_MedioCobro, Num_Remesa, Pagado, Fecha_Pago, Devolucion, Comentario_Devolucion, Recibo_Impreso, Nombre_Fiscal, Nombre_Comercial, Direccion, Codigo_Postal, Poblacion, Nif, Cuenta_Corriente, Inicio_Cta_IBAN, SEPA_BIC, SEPA_Estado_Recibos, SEPA_IBAM_Anterior, SEPA_Cta_Corriente_Anterior, SEPA_Notificar_Cambio_Cuenta, SEPA_Notificar_cambio_Banco, SEPA_Codigo_Mandato, SEPA_Fecha_Mandato, SEPA_Comunicar_Ref_Mandato, SEPA_Codigo_Pais, Seleccionada}
            rowVistaSeleccionManualVto_SEPARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaSeleccionManualVto_SEPARow)
            Return rowVistaSeleccionManualVto_SEPARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNum_FacturaLinea(ByVal Serie As String, ByVal Num_Factura As Decimal, ByVal Linea As Decimal) As VistaSeleccionManualVto_SEPARow
            Return CType(Me.Rows.Find(New Object() {Serie, Num_Factura, Linea}),VistaSeleccionManualVto_SEPARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaSeleccionManualVto_SEPADataTable = CType(MyBase.Clone,VistaSeleccionManualVto_SEPADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaSeleccionManualVto_SEPADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnTotal_Factura = MyBase.Columns("Total_Factura")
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
            Me.columnFecha_Pago = MyBase.Columns("Fecha_Pago")
            Me.columnDevolucion = MyBase.Columns("Devolucion")
            Me.columnComentario_Devolucion = MyBase.Columns("Comentario_Devolucion")
            Me.columnRecibo_Impreso = MyBase.Columns("Recibo_Impreso")
            Me.columnNombre_Fiscal = MyBase.Columns("Nombre_Fiscal")
            Me.columnNombre_Comercial = MyBase.Columns("Nombre_Comercial")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnNif = MyBase.Columns("Nif")
            Me.columnCuenta_Corriente = MyBase.Columns("Cuenta_Corriente")
            Me.columnInicio_Cta_IBAN = MyBase.Columns("Inicio_Cta_IBAN")
            Me.columnSEPA_BIC = MyBase.Columns("SEPA_BIC")
            Me.columnSEPA_Estado_Recibos = MyBase.Columns("SEPA_Estado_Recibos")
            Me.columnSEPA_IBAM_Anterior = MyBase.Columns("SEPA_IBAM_Anterior")
            Me.columnSEPA_Cta_Corriente_Anterior = MyBase.Columns("SEPA_Cta_Corriente_Anterior")
            Me.columnSEPA_Notificar_Cambio_Cuenta = MyBase.Columns("SEPA_Notificar_Cambio_Cuenta")
            Me.columnSEPA_Notificar_cambio_Banco = MyBase.Columns("SEPA_Notificar_cambio_Banco")
            Me.columnSEPA_Codigo_Mandato = MyBase.Columns("SEPA_Codigo_Mandato")
            Me.columnSEPA_Fecha_Mandato = MyBase.Columns("SEPA_Fecha_Mandato")
            Me.columnSEPA_Comunicar_Ref_Mandato = MyBase.Columns("SEPA_Comunicar_Ref_Mandato")
            Me.columnSEPA_Codigo_Pais = MyBase.Columns("SEPA_Codigo_Pais")
            Me.columnSeleccionada = MyBase.Columns("Seleccionada")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnTotal_Factura = New Global.System.Data.DataColumn("Total_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Factura)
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
            Me.columnFecha_Pago = New Global.System.Data.DataColumn("Fecha_Pago", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Pago)
            Me.columnDevolucion = New Global.System.Data.DataColumn("Devolucion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevolucion)
            Me.columnComentario_Devolucion = New Global.System.Data.DataColumn("Comentario_Devolucion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Devolucion)
            Me.columnRecibo_Impreso = New Global.System.Data.DataColumn("Recibo_Impreso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_Impreso)
            Me.columnNombre_Fiscal = New Global.System.Data.DataColumn("Nombre_Fiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal)
            Me.columnNombre_Comercial = New Global.System.Data.DataColumn("Nombre_Comercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Comercial)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnNif = New Global.System.Data.DataColumn("Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif)
            Me.columnCuenta_Corriente = New Global.System.Data.DataColumn("Cuenta_Corriente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_Corriente)
            Me.columnInicio_Cta_IBAN = New Global.System.Data.DataColumn("Inicio_Cta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInicio_Cta_IBAN)
            Me.columnSEPA_BIC = New Global.System.Data.DataColumn("SEPA_BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_BIC)
            Me.columnSEPA_Estado_Recibos = New Global.System.Data.DataColumn("SEPA_Estado_Recibos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Estado_Recibos)
            Me.columnSEPA_IBAM_Anterior = New Global.System.Data.DataColumn("SEPA_IBAM_Anterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_IBAM_Anterior)
            Me.columnSEPA_Cta_Corriente_Anterior = New Global.System.Data.DataColumn("SEPA_Cta_Corriente_Anterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Cta_Corriente_Anterior)
            Me.columnSEPA_Notificar_Cambio_Cuenta = New Global.System.Data.DataColumn("SEPA_Notificar_Cambio_Cuenta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Notificar_Cambio_Cuenta)
            Me.columnSEPA_Notificar_cambio_Banco = New Global.System.Data.DataColumn("SEPA_Notificar_cambio_Banco", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Notificar_cambio_Banco)
            Me.columnSEPA_Codigo_Mandato = New Global.System.Data.DataColumn("SEPA_Codigo_Mandato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Codigo_Mandato)
            Me.columnSEPA_Fecha_Mandato = New Global.System.Data.DataColumn("SEPA_Fecha_Mandato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Fecha_Mandato)
            Me.columnSEPA_Comunicar_Ref_Mandato = New Global.System.Data.DataColumn("SEPA_Comunicar_Ref_Mandato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Comunicar_Ref_Mandato)
            Me.columnSEPA_Codigo_Pais = New Global.System.Data.DataColumn("SEPA_Codigo_Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEPA_Codigo_Pais)
            Me.columnSeleccionada = New Global.System.Data.DataColumn("Seleccionada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeleccionada)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Factura, Me.columnLinea}, true))
            Me.columnFecha_Factura.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnForma_Pago.AllowDBNull = false
            Me.columnTotal_Factura.AllowDBNull = false
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Factura.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnImporte.AllowDBNull = false
            Me.columnRecibo.AllowDBNull = false
            Me.columnMedio_De_Cobro.AllowDBNull = false
            Me.columnDesc_MedioCobro.AllowDBNull = false
            Me.columnDesc_MedioCobro.MaxLength = 40
            Me.columnNum_Remesa.AllowDBNull = false
            Me.columnPagado.AllowDBNull = false
            Me.columnFecha_Pago.AllowDBNull = false
            Me.columnDevolucion.AllowDBNull = false
            Me.columnComentario_Devolucion.AllowDBNull = false
            Me.columnComentario_Devolucion.MaxLength = 40
            Me.columnRecibo_Impreso.AllowDBNull = false
            Me.columnNombre_Fiscal.MaxLength = 40
            Me.columnNombre_Comercial.MaxLength = 40
            Me.columnDireccion.MaxLength = 40
            Me.columnCodigo_Postal.MaxLength = 10
            Me.columnPoblacion.MaxLength = 40
            Me.columnNif.MaxLength = 15
            Me.columnCuenta_Corriente.MaxLength = 20
            Me.columnInicio_Cta_IBAN.MaxLength = 4
            Me.columnSEPA_BIC.MaxLength = 11
            Me.columnSEPA_IBAM_Anterior.MaxLength = 4
            Me.columnSEPA_Cta_Corriente_Anterior.MaxLength = 20
            Me.columnSEPA_Codigo_Mandato.MaxLength = 35
            Me.columnSEPA_Codigo_Pais.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewVistaSeleccionManualVto_SEPARow() As VistaSeleccionManualVto_SEPARow
            Return CType(Me.NewRow,VistaSeleccionManualVto_SEPARow)
        End Function
        
    End Class
    
End Class
